' Binds a drop-down combo box to two datapoints of one subscription group: a value datapoint and
' an enable datapoint that decides whether the value counts as active. Init must run first,
' because it resolves both datapoints, the read-only state and the enable's allowed values that
' every later step relies on. RefreshFromArray loads live values into the committed pair (Val,
' EnbVal) and their working copies (ValNow, EnbValNow). User selection or SetValue changes only
' the working copies. Configure turns each differing pair into a config entry and pushes the old
' values on an undo stack, which Undo and ConfigureDone later pop.
Option Strict Off
Option Explicit On

Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Enums
Imports VALREVEX.Service.Extensions

<CLSCompliant(False)> _
Public Class valrevexEnableCombo
    Implements DatapointCustomControl
    ' valrevexEnableCombo - Enable controlled combo custom control

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Me.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
    End Sub

#Region "Class Variables"

    ''' <summary>
    ''' Helper that GetValueArray and GetIndicesArray hand their calls to.
    ''' </summary>
    Private Base As New valrevexDatapointBase(Me, True)
    Private dpName As String
    Private grpindex As Integer = 0
    ''' <summary>
    ''' Stored one-based: Init adds one to the looked-up position, and every read into group data or
    ''' config arrays subtracts one.
    ''' </summary>
    Private dpIndex As Integer
    Private dpArrayIndex As Integer = 0
    Private h7datapoint As IDatapoint = Nothing

    Private dpunits As String

    Private dpEnableName As String
    ''' <summary>
    ''' Stays -1 when no enable name is set, so the dpEnableIndex &gt; 0 test in RefreshFromArray
    ''' keeps the group data from being read.
    ''' </summary>
    Private dpEnableIndex As Integer = -1
    Private dpEnableArrayIndex As Integer = 0
    Private h7enable As IDatapoint = Nothing

    ''' <summary>
    ''' Shown in place of the value while the enable is off, and added as the first list item so the
    ''' user can pick it to switch the enable off.
    ''' </summary>
    Private disableText As String = "-"

    ''' <summary>
    ''' Allowed values of the enable datapoint. Item 0 is written when the user turns the enable off
    ''' and item 1 when a real value is picked, and ReDraw shows the value only when EnbValNow
    ''' equals item 1.
    ''' </summary>
    Private EnableAllowed As Object

    ' Undo structures
    Private UndoIndicesCollection As New Collection
    Private UndoValuesCollection As New Collection
    Private UndoTypeCollection As New Collection

    Public IsReadOnly As Boolean
    'holds read-only state

    Private m_IsEdited As Boolean

    ''' <summary>
    ''' When set, the text is forced to disableText, the selection handler ignores changes, and the
    ''' colours fall back to the basic ones.
    ''' </summary>
    Private IsNotActive As Boolean

    ''' <summary>
    ''' Val and EnbVal hold the last values read from the group, while ValNow and EnbValNow hold the
    ''' edited values. Any difference between a pair marks a pending change.
    ''' </summary>
    Private Val As Object
    Private EnbVal As Object
    Private ValNow As Object
    Private EnbValNow As Object

    Private isMouseOver As Boolean = False
    Private comboboxarray As Object 'array of combo text values

#End Region

#Region "Control Events"

    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

#End Region

#Region "vcidp Properties"

    <System.ComponentModel.Description("The datapoint name from units.xml this control binds to"), _
     System.ComponentModel.Category("_VistaNET")> _
    Public Property vcidpName() As String
        Get
            Return dpName
        End Get
        Set(ByVal value As String)
            dpName = value
        End Set
    End Property

    <System.ComponentModel.Description("The array index of the datapoint this control binds to"), _
     System.ComponentModel.Category("_VistaNET"), _
     System.ComponentModel.DefaultValue(0)> _
    Public Property vcidpArrayIndex() As Integer
        Get
            Return dpArrayIndex
        End Get
        Set(ByVal value As Integer)
            dpArrayIndex = value
        End Set
    End Property

    <System.ComponentModel.Description("The subscription group index for this datapoint"), _
     System.ComponentModel.Category("_VistaNET"), _
     System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return grpindex
        End Get
        Set(ByVal value As Integer)
            grpindex = value
        End Set
    End Property

#End Region

#Region "byUser properties"

    <System.ComponentModel.Description("The Name of the datapoint that acts as an enable for our value"), _
     System.ComponentModel.Category("_VistaNET")> _
    Public Property vcidpEnableName() As String
        Get
            Return dpEnableName
        End Get
        Set(ByVal value As String)
            dpEnableName = value
        End Set
    End Property

    <System.ComponentModel.Description("IndexName of the enable datapoint"), _
     System.ComponentModel.Category("_VistaNET")> _
    Public Property vcidpEnableArrayIndex() As Integer
        Get
            Return dpEnableArrayIndex
        End Get
        Set(ByVal value As Integer)
            dpEnableArrayIndex = value
        End Set
    End Property

    <System.ComponentModel.Description("Text to represent datapoint disabled state"), _
     System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexDisabledText() As String
        Get
            Return disableText
        End Get
        Set(ByVal value As String)
            disableText = value
        End Set
    End Property

    <System.ComponentModel.Description("Disable the text painting for this control.  Used to disable the control text output."), _
     System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexDisableText() As Boolean
        Get
            Return IsNotActive
        End Get
        Set(ByVal value As Boolean)
            IsNotActive = value
            ' Redraws only once Init has resolved both datapoints, because ReDraw and the colour
            ' code read them.
            If Not (h7enable Is Nothing) And Not (h7datapoint Is Nothing) Then
                ReDraw()
            End If
        End Set
    End Property

    Public Sub GetValueArray(ByRef Values As Array)
        Me.Base.GetValueArray(Values)
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As Array)
        Me.Base.GetIndicesArray(ArrayIndices)
    End Sub

#End Region

#Region "Datapoint Custom Control Interface"

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.vcidpCombo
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

    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return GetConfigureCount()
    End Function

    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            If Me.UndoValuesCollection.Count = 0 Then
                Return 0
            Else
                ' VB Collection items are one-based, so Item(Count) is the newest undo entry, and
                ' its length is the number of datapoints that configure changed.
                Return Me.UndoValuesCollection.Item(Me.UndoValuesCollection.Count).Length()
            End If
        End Get
    End Property

    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            ' Row 0 holds the value datapoint and row 1 the enable datapoint. Column 0 is the
            ' stored one-based index and column 1 the array index.
            Dim indices As System.Array = System.Array.CreateInstance(System.Type.GetType("System.Int32"), 2, 2)
            indices(0, 0) = Me.dpIndex
            indices(0, 1) = Me.dpArrayIndex
            indices(1, 0) = Me.dpEnableIndex
            indices(1, 1) = Me.dpEnableArrayIndex
            Return indices
        End Get
    End Property

    ''' <summary>
    ''' Returns 0 whatever value is passed.
    ''' </summary>
    Public Function ValueTag(ByVal Val As Object) As Byte
        ValueTag = 0
    End Function

    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            ' Depends on Init having set h7datapoint.
            Return h7datapoint.Access
        End Get
    End Property

#Region "Functions"

    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Dim grp As IGroup = Nothing
        Try

            Dim value As Object
            Dim i As Integer

            Dim str As String
            Dim dpAccess As Short
            Dim IsLocal As Boolean

            With DirectCast(Obj, IUnit)
                ' Clear the property
                Me.Items.Clear()

                ' valrevexGrpIndex is one-based: group 1 reads item 0 of the unit's Groups.
                grp = .Groups.Item(grpindex - 1)

                ' Get the index and datapoint
                dpIndex = grp.DatapointIndexByName(dpName) + 1
                ' Positions in the group's Datapoints are zero-based, so the stored one-based
                ' index is converted back here.
                Me.h7datapoint = grp.Datapoints.Item(dpIndex - 1)

                IsLocal = .IsLocal()
                dpAccess = Me.h7datapoint.Access()
                ' The control is read-only when access is 1 or less, or when the unit is remote
                ' and bit 4 of the access is set. For example, access 5 (bit 4 set) is read-only
                ' on a remote unit but editable on a local one.
                IsReadOnly = (dpAccess <= 1) Or _
                             ((IsLocal = False) And Not ((dpAccess And 4) = 0))

                ' If there is a datapoint name then look up the index
                If dpEnableName <> "" Then
                    dpEnableIndex = grp.DatapointIndexByName(dpEnableName) + 1
                    h7enable = grp.Datapoints.Item(dpEnableIndex - 1)
                    EnableAllowed = h7enable.AllowedValues
                End If

                isMouseOver = False
                m_IsEdited = False

                ' A read-only control gets no list items, so the user has nothing to select and
                ' the text comes only from ReDraw.
                If Not IsReadOnly Then
                    Me.Items.Add(disableText)
                    value = h7datapoint.AllowedValues()
                    For i = 0 To value.Length - 1
                        str = value(i)
                        Me.Items.Add(str)
                    Next
                End If

                ' Init may be called without data, in which case the text stays empty until the
                ' first RefreshFromArray.
                If Not Data Is Nothing Then
                    RefreshFromArray(Data)
                    ReDraw()
                End If
            End With
        Catch ex As Exception
            Me.Text = ""
            RaiseEvent PassError(ex, Me.Name & ".Init")
        Finally
            grp = Nothing
        End Try
    End Sub

    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        If m_IsEdited Then
            m_IsEdited = False
            ValNow = Val
            EnbValNow = EnbVal
            ReDraw()
        End If
    End Sub

    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ConfigValues = Nothing
        ConfigIndices = Nothing
        ' With no pending edit, both output arrays are returned as Nothing and no undo entry is
        ' pushed.
        If Not (m_IsEdited) Then
            Exit Sub
        End If

        Try
            Dim ConfigureCount As Short = GetConfigureCount()
            Dim UndoCount As Short = GetUndoCount()

            ' One row per changed datapoint. Column 0 is the zero-based group index and column 1
            ' the array index. GetConfigureCount sizes it with the same comparisons used below, so
            ' every row is filled.
            ConfigIndices = System.Array.CreateInstance(System.Type.GetType("System.Int32"), ConfigureCount, 2)
            ConfigValues = System.Array.CreateInstance(System.Type.GetType("System.Object"), ConfigureCount)
            Dim UndoIndices As System.Array = System.Array.CreateInstance(System.Type.GetType("System.Int32"), UndoCount, 2)
            Dim UndoValues As Object = System.Array.CreateInstance(System.Type.GetType("System.Object"), UndoCount)
            Dim index As Integer = 0
            If ValNow <> Val Then
                ConfigIndices(index, 0) = Me.dpIndex - 1
                ConfigIndices(index, 1) = Me.dpArrayIndex
                ConfigValues(index) = ValNow
                index += 1
            End If
            If EnbValNow <> EnbVal Then
                ConfigIndices(index, 0) = Me.dpEnableIndex - 1
                ConfigIndices(index, 1) = Me.dpEnableArrayIndex
                ConfigValues(index) = EnbValNow
                index += 1
            End If

            ' The second pass uses the same conditions in the same order, so undo entry n restores
            ' the datapoint that config entry n changes. For example, with only the enable
            ' changed, both arrays have one entry at the enable index: the config entry holds
            ' EnbValNow and the undo entry holds EnbVal.
            index = 0
            If ValNow <> Val Then
                UndoIndices(index, 0) = Me.dpIndex - 1
                UndoIndices(index, 1) = Me.dpArrayIndex
                UndoValues(index) = Val
                index += 1
            End If
            If EnbValNow <> EnbVal Then
                UndoIndices(index, 0) = Me.dpEnableIndex - 1
                UndoIndices(index, 1) = Me.dpEnableArrayIndex
                UndoValues(index) = EnbVal
                index += 1
            End If
            ' m_IsEdited is left set here. ConfigureDone clears it or drops this undo entry,
            ' depending on the result.
            Me.UndoValuesCollection.Add(UndoValues)
            Me.UndoIndicesCollection.Add(UndoIndices)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Configure")
        End Try
    End Sub

    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Values = Nothing
        ArrayIndices = Nothing
        If Me.UndoValuesCollection.Count > 0 Then
            Values = Me.UndoValuesCollection.Item(Me.UndoValuesCollection.Count)
            Me.UndoValuesCollection.Remove(Me.UndoValuesCollection.Count)
            ArrayIndices = Me.UndoIndicesCollection.Item(Me.UndoIndicesCollection.Count)
            Me.UndoIndicesCollection.Remove(Me.UndoIndicesCollection.Count)
            ' Popping an undo entry discards the pending edit flag, so the next RefreshFromArray
            ' is no longer blocked.
            Me.m_IsEdited = False
        End If
    End Sub

    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray


        Try
            ' check if user edited and this function trying to override the user settings
            If (Not Me.Enabled) Or m_IsEdited Then
                Exit Sub
            End If
            If GroupData Is Nothing Then
                Exit Sub
            End If

            Dim Values As System.Array
            Dim EnableValues As System.Array

            Try
                ' Both datapoints must have been resolved. Each GroupData element is indexed by
                ' zero-based datapoint position and holds an array indexed by array index.
                If dpIndex > 0 And dpEnableIndex > 0 Then
                    Values = GroupData(dpIndex - 1)
                    EnableValues = GroupData(dpEnableIndex - 1)
                    Val = Values.GetValue(Me.vcidpArrayIndex)
                    ' Committed and working copies get the same value, so after a refresh nothing
                    ' counts as changed and the pending colour is cleared.
                    ValNow = Val
                    EnbVal = EnableValues.GetValue(Me.vcidpEnableArrayIndex)
                    EnbValNow = EnbVal
                End If
            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name & ".UpdateArrays")
            End Try

            ReDraw()

        Catch
        End Try

    End Sub

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        ' The result is only acted on while an edit is pending.
        If Not (m_IsEdited) Then Exit Sub
        Select Case Result
            Case ConfigureResult.Succeeded
                m_IsEdited = False
            ' Removes the undo entry that the matching Configure pushed, and leaves m_IsEdited set
            ' so the edit still counts as pending.
            Case ConfigureResult.ValueChanged
                If UndoValuesCollection.Count > 0 Then
                    UndoValuesCollection.Remove(UndoValuesCollection.Count)
                End If
                If UndoIndicesCollection.Count > 0 Then
                    UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                End If
            Case Else
        End Select

    End Sub

    ''' <summary>
    ''' DatapointIndex is matched against the stored one-based indices. Each match sets the edit
    ''' flag and raises OnValueChange only when the new value differs from the working copy.
    ''' </summary>
    Private Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Try
            Select Case DatapointIndex
                Case Me.dpIndex
                    If ValNow <> Value Then
                        ValNow = Value
                        ReDraw()
                        Me.m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case Me.dpEnableIndex
                    If EnbValNow <> Value Then
                        EnbValNow = Value
                        ReDraw()
                        Me.m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
            End Select
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetValue")
        End Try
    End Sub

    ''' <summary>
    ''' Clears committed and working values. ReDraw then does nothing until a refresh or edit
    ''' supplies both working values again.
    ''' </summary>
    Public Sub Reset()
        Val = Nothing
        ValNow = Nothing
        EnbVal = Nothing
        EnbValNow = Nothing
    End Sub

    ''' <summary>
    ''' Clears only the committed values, so the working values still differ from them and are
    ''' treated as changed.
    ''' </summary>
    Public Sub ResetData()
        Val = Nothing
        EnbVal = Nothing
    End Sub

    Private Function GetConfigureCount() As Short
        Try
            ' return number of changes
            If Not (Me.m_IsEdited) Then Exit Function
            GetConfigureCount = 0

            If Val <> ValNow Then
                GetConfigureCount = GetConfigureCount + 1
            End If
            If EnbVal <> EnbValNow Then
                GetConfigureCount = GetConfigureCount + 1
            End If

        Catch
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Uses the same comparisons as GetConfigureCount, so the undo and config arrays in Configure
    ''' come out the same length.
    ''' </summary>
    Private Function GetUndoCount() As Short
        If Not (Me.m_IsEdited) Then
            GetUndoCount = 0
            Exit Function
        End If
        GetUndoCount = 0
        If ValNow <> Val Then
            GetUndoCount = GetUndoCount + 1
        End If
        If EnbValNow <> EnbVal Then
            GetUndoCount = GetUndoCount + 1
        End If

    End Function

#End Region

#End Region

#Region "Local Functions"

    Private Sub ReDraw()
        Try
            ' Text is left alone while the list is open, so a refresh does not overwrite the text
            ' the user is choosing from.
            If (Not Me.Enabled) Or Me.DroppedDown Then Exit Sub

            If EnbValNow Is Nothing Or ValNow Is Nothing Then
                Exit Sub
            End If

            SetBackAndForeColor()

            ' Show the "disabled" to false on the text
            If EnbValNow = EnableAllowed(1) And Not (IsNotActive) Then
                Me.Text = ValNow
            Else
                Me.Text = disableText
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SetBackAndForeColor()
        Try

            Me.ForeColor = Drawing.Color.Black

            ' A pending edit of either datapoint takes priority and paints Wheat, whatever the
            ' datapoint status.
            If (Not IsNotActive) And ((ValNow <> Val) Or (EnbValNow <> EnbVal)) Then
                Me.BackColor = Drawing.Color.Wheat
            Else
                If Not (IsNotActive) Then
                    ' The status colour is taken from the enable datapoint's working value, not
                    ' from the combo value.
                    Dim v As DatapointValueStatus = h7enable.ValueStatus(Me.EnbValNow)
                    Select Case v
                        Case DatapointValueStatus.Unprocessed_NotOK
                            Me.BackColor = Drawing.Color.Red
                            Me.ForeColor = Drawing.Color.Yellow

                        Case DatapointValueStatus.Processed_NotOK
                            Me.BackColor = Drawing.Color.Orange

                        Case DatapointValueStatus.Processed_OK
                            Me.BackColor = Drawing.Color.Lime

                        Case DatapointValueStatus.PendingCommand
                            Me.BackColor = Drawing.Color.LightSkyBlue

                        Case DatapointValueStatus.Transient_In
                            Me.BackColor = Drawing.Color.Yellow

                        Case DatapointValueStatus.Transient_Out
                            Me.BackColor = Drawing.Color.Cornsilk

                        Case Else
                            SetBasicBackColors()
                    End Select
                Else
                    SetBasicBackColors()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SetBasicBackColors()
        Try

            ' Read-only or inactive controls get the dialog background, and editable ones get the
            ' normal input background.
            If IsReadOnly Or IsNotActive Then
                Me.BackColor = System.Drawing.SystemColors.Control
            Else
                Me.BackColor = System.Drawing.SystemColors.Window
            End If
        Catch ex As Exception
        End Try

    End Sub

#End Region

#Region "Control Events"

    Private Sub valrevexEnableCombo_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SelectedValueChanged
        Try

            If IsNotActive Then
                Exit Sub
            End If

            ' Picking the disable text only switches the enable to its first allowed value and
            ' keeps ValNow. Any other item sets the enable to its second allowed value and takes
            ' the item text as the value.
            If sender.text = disableText Then
                'set enable byVal to false
                Me.EnbValNow = EnableAllowed(0)
            Else
                Me.EnbValNow = EnableAllowed(1)
                Me.ValNow = sender.text
            End If

            ReDraw()

            ' The flag is recomputed rather than just set, so picking the original value and
            ' enable again returns the control to unedited and raises no event.
            Me.m_IsEdited = checkForConfig()
            If Me.m_IsEdited Then
                RaiseEvent OnValueChange()
            End If

        Catch ex As Exception
            ' Dont' throw value error
        End Try
    End Sub

    Private Function checkForConfig() As Boolean
        Return (ValNow <> Val) Or (EnbValNow <> EnbVal)
    End Function

    Private Sub GetHelp()
        Dim strHelp As String = ""
        Dim index As Integer
        Try

            ' If the mouse is not over the control or Init has not resolved both datapoints,
            ' control falls through to SendHelp with an empty string.
            If (isMouseOver = True) And (Not h7datapoint Is Nothing) And (Not h7enable Is Nothing) Then
                If (IsNotActive = True) Then
                    strHelp = "Disabled"
                    GoTo SendHelp

                    'check that enable allowed vals is not nothing, someone could
                    ' use the byuser parameter to set an invalid enable name
                    'might throw an exception when checking
                ElseIf Not (EnableAllowed Is Nothing) AndAlso (EnbValNow = EnableAllowed(0)) Then
                    strHelp = h7enable.AllowedValueDescription(0)
                    GoTo SendHelp
                Else
                    ' The value datapoint's description for the current value is used when it is
                    ' one of the allowed values. Otherwise the datapoint's general description is
                    ' used.
                    index = h7datapoint.AllowedValueIndex(CStr(ValNow))
                    Debug.Print(index.ToString)

                    If index >= 0 Then
                        strHelp = h7datapoint.AllowedValueDescription(index)
                        Debug.Print(strHelp)
                        GoTo SendHelp
                    Else
                        strHelp = h7datapoint.Description
                        Debug.Print(strHelp)
                        GoTo SendHelp
                    End If
                End If
            End If

SendHelp:
            RaiseEvent OnHelpDescriptionChange(strHelp)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".GetHelp")
        End Try
    End Sub

    Private Sub valrevexEnableCombo_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter
        Try
            ' When this test fails, focus moves to the container control instead of clearing the
            ' text selection.
            If Not IsReadOnly Or Not IsNotActive Then
                Me.Select(0, 0)
            Else
                Dim x As Control = Me.GetContainerControl
                x.Select()
            End If

            isMouseOver = True
            GetHelp()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub valrevexEnableCombo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        Try
            If Not IsReadOnly Or Not IsNotActive Then
                Me.Select(0, 0)
            End If
            ' isMouseOver limits help to one update per hover. Leave resets it, so the next entry
            ' raises help again.
            If Me.isMouseOver = False Then
                Me.isMouseOver = True
                GetHelp()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Handles both losing focus and the mouse leaving. Either one clears the help text.
    ''' </summary>
    Private Sub valrevexEnableCombo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave, MyBase.MouseLeave
        Try
            ' The selection is left alone while the list is open.
            If Not Me.DroppedDown Then Me.Select(0, 0)
            Me.isMouseOver = False
            RaiseEvent OnHelpDescriptionChange("")
        Catch ex As Exception
            'should not have to pop an error msgbox when someone clicks in space on window frame
        End Try

    End Sub

    Private Sub valrevexEnableCombo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
        Try
            ' fix for selected text in box, on click this unselects the text
            ' without refreshing with a top of redraw
            Me.Select(0, 0)

        Catch ex As Exception
        End Try

    End Sub

    Private Sub valrevexEnableCombo_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DropDown
        Try
            ' fix for selected text in box, on click this unselects the text
            ' without refreshing with a top of redraw
            Me.Select(0, 0)

        Catch ex As Exception
        End Try

    End Sub

#End Region

End Class
