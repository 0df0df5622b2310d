Imports System.ComponentModel
Imports VALREVEX.Service.Extensions

''' <summary>
''' Hosts twenty qvUpDown cells for one datapoint. Cells carry TabIndex 0..19, which is also
''' their slot in QVLanNow and QVLanVal, and the designer labels carry 21..40. Redraw,
''' ClearMembers and the colour code tell cells from labels by TabIndex alone, so new controls
''' must keep clear of 0..19.
''' </summary>
Public Class valrevexQvLanMembers
    Implements DatapointCustomControl

#Region "Variables"

    Public dpname As String
    Public grpindex As Short = 0
    Public dpindex As Short
    Public dparrayindex As Short = 0
    Public h7datapoint As Global.VALREVEX.Service.Data.IDatapoint = Nothing
    Private myUnit As Global.VALREVEX.Service.Data.IUnit

#Region "New Variables"
    ''' <summary>
    ''' Declared with bound 20, so these hold 21 elements, but only 0..19 are used. QVLanVal is
    ''' the baseline last received and QVLanNow is the edited value. A cell counts as changed
    ''' whenever the two differ, and 0 means an empty cell shown as "-".
    ''' </summary>
    Private QVLanNow(20) As Integer
    Private QVLanVal(20) As Integer
    Private OverLabel As Integer = -1
    Private OverCell As Integer = -1
    ''' <summary>
    ''' The two collections work as parallel stacks. Configure pushes one indices set and one
    ''' values set, and the item at position Count is the most recent.
    ''' </summary>
    Dim UndoIndicesCollection As Collection = New Collection()
    Dim UndoValuesCollection As Collection = New Collection()
#End Region

#End Region

    Public IsReadOnly As Boolean
    Private m_IsEdited As Boolean
    Private isNotActive As Boolean = False

    'Interface events
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange(ByVal desc As String) Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    ''' <summary>
    ''' Will setup the qvUpDowns and place them as it should be
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()
        InitializeComponent()

        Dim myControl As qvUpDown
        Dim tel As Integer
        For x As Integer = 0 To 19
            myControl = New qvUpDown
            myControl.Name = "cell" + (x + 1).ToString
            Me.Controls.Add(myControl)
            myControl.Height = 21
            myControl.Width = 58
            ' Cells fill two columns of ten. For x = 13: Top = 3 + 3*21 = 66 and Left = 23 +
            ' 1*(58+35) = 116, which matches label 14 at (95, 66) plus its width of 21.
            myControl.Top = 3 + ((x Mod 10) * myControl.Height)
            myControl.Left = 23 + ((x \ 10) * (myControl.Width + 35))
            myControl.TabIndex = x
            myControl.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            myControl.TextAlign = HorizontalAlignment.Right

            ' Items run from 4094 down to 1, with "-" last at index 4094. A value v therefore
            ' sits at index 4094 - v, which is the arithmetic GetIndex relies on.
            For tel = 4094 To 1 Step -1
                myControl.Items.Add(tel.ToString)
            Next
            myControl.Items.Add("-")
            myControl.SelectedIndex = myControl.Items.Count - 1
            myControl.Text = CStr(myControl.SelectedItem)
            AddHandler myControl.KeyPress, AddressOf CellKeyPress
            AddHandler myControl.Validating, AddressOf CellValidating
            AddHandler myControl.Validated, AddressOf CellValidated
            AddHandler myControl.TextChanged, AddressOf CellTextChanged
            AddHandler myControl.MouseEnter, AddressOf Cell_MouseEnter
            AddHandler myControl.MouseLeave, AddressOf Cell_MouseLeave
        Next

        Dim myLabel As Control
        For Each myLabel In Controls
            tel = myLabel.TabIndex
            ' Only the labels (TabIndex 21..40) get the help-text handlers here. The cells
            ' already got theirs in the loop above.
            If tel > 19 And tel < 41 Then
                AddHandler myLabel.MouseEnter, AddressOf LabelEnter
                AddHandler myLabel.MouseLeave, AddressOf LabelLeave
            End If
        Next
    End Sub

#Region "Interface Methods"

#Region "Implementations"

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.QvLanMembers
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return Me.grpindex
        End Get
    End Property

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return m_IsEdited
        End Get
    End Property

    ''' <summary>
    ''' BothSides is ignored. The count is the number of cells whose current value differs from
    ''' the baseline.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return GetConfigureCount()
    End Function

    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            If UndoValuesCollection.Count = 0 Then Return 0
            ' Collection.Item is 1-based, so Count addresses the latest undo values set. The
            ' result is its number of entries.
            Return UndoValuesCollection.Item(UndoValuesCollection.Count).Length
        End Get
    End Property

    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        'More like for info then action...
        Get
            ' Always returns all twenty slots, whatever was edited.
            Dim totPossibleChanges As Integer = 20

            '2 dimensions.
            Dim theIndices As System.Array

            Try
                theIndices = System.Array.CreateInstance(System.Type.GetType("System.Int16"), totPossibleChanges, 2)
                'Then  just construct array
                For x As Integer = 0 To 19
                    theIndices(x, 0) = Me.dpindex + 1
                    theIndices(x, 1) = x

                Next
                'Return the array who was just created
                Return theIndices
            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name + ".DpAndArrayIndices")
                Return Nothing
            End Try

        End Get
    End Property

    Public Function ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function

    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return h7datapoint.Access
        End Get
    End Property

    ''' <summary>
    ''' grpindex is 1-based, and dpindex is stored 1-based as well (name lookup + 1). Any
    ''' failure here disables the whole control.
    ''' </summary>
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            Dim tmpAccess As Short
            Dim tmpLocal As Boolean
            Dim myGroup As Global.VALREVEX.Service.Data.IGroup
            myUnit = CType(Obj, Global.VALREVEX.Service.Data.IUnit)

            myGroup = myUnit.Groups().Item(Me.grpindex - 1)
            dpindex = myGroup.DatapointIndexByName(Me.dpname) + 1
            h7datapoint = myGroup.Datapoints(dpindex - 1)

            tmpLocal = myUnit.IsLocal
            tmpAccess = h7datapoint.Access
            ' Read-only when access is 1 or less, or when the unit is not local and bit &H4 is
            ' clear. For example, access 2 on a remote unit is read-only (2 And 4 = 0), while
            ' access 6 is writable.
            IsReadOnly = ((tmpAccess <= 1) Or (Not tmpLocal And ((tmpAccess And &H4) = 0)))

            m_IsEdited = False

            'Set the data
            If Not Data Is Nothing Then Me.RefreshFromArray(Data)

        Catch ex As Exception
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name + ".Init")
        End Try
    End Sub

    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        Try
            If m_IsEdited Then

                m_IsEdited = False

                'Reset the values of the real array to the original values received
                Dim I As Integer
                For I = 0 To 19
                    QVLanNow(I) = QVLanVal(I)
                Next I
                'set the text of the textboxes to it's original text
                Redraw()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Cancel")
        End Try
    End Sub

    ''' <summary>
    ''' Both outputs stay Nothing when nothing is edited. QVLanVal is not updated here, so the
    ''' cells still count as changed until fresh data arrives through RefreshFromArray.
    ''' </summary>
    Private Sub Configure(ByVal BothSides As Boolean, _
                          ByRef ConfigValues As System.Array, _
                          ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ConfigValues = Nothing
        ConfigIndices = Nothing
        If Not m_IsEdited Then Exit Sub
        Try
            ' The counts use the same comparison as the fill loops below, so the arrays are
            ' filled exactly to their length. For example, if cells 2 and 7 changed, both
            ' arrays have two rows, holding array indices 2 and 7.
            Dim CommandCount As Short = GetConfigureCount()
            Dim UndoCommandCount As Short = GetUndoCount()

            'Get the ConfigureCommand & Values Array
            ConfigIndices = System.Array.CreateInstance(System.Type.GetType("System.Int16"), CommandCount, 2)
            ConfigValues = System.Array.CreateInstance(System.Type.GetType("System.Object"), CommandCount)

            '-------------- Undo indices and -vaules --------------
            Dim UndoConfigIndices As System.Array = System.Array.CreateInstance(System.Type.GetType("System.Int16"), UndoCommandCount, 2)
            Dim UndoConfigValues As Object = System.Array.CreateInstance(System.Type.GetType("System.Object"), UndoCommandCount)
            Dim i As Integer
            'this sub will do a configure and need a undo
            i = 0
            '-------------- Configure indices and -vaules --------------
            For x As Integer = 0 To 19
                If QVLanNow(x) <> QVLanVal(x) Then
                    ' dpindex is 1-based, so dpindex - 1 is the zero-based datapoint position
                    ' in the group.
                    ConfigIndices(i, 0) = Me.dpindex - 1
                    ConfigIndices(i, 1) = x
                    ConfigValues(i) = QVLanNow(x)
                    i += 1
                End If
            Next

            i = 0
            '-------------- Undo indices and -vaules --------------
            For x As Integer = 0 To 19
                If QVLanVal(x) <> QVLanNow(x) Then
                    UndoConfigIndices(i, 0) = Me.dpindex - 1
                    UndoConfigIndices(i, 1) = x
                    ' The undo set carries the baseline values for the same cells, so applying
                    ' it restores what the device held before this configure.
                    UndoConfigValues(i) = QVLanVal(x)
                    i += 1
                End If
            Next
            '------------ Add to the collections
            UndoValuesCollection.Add(UndoConfigValues)
            UndoIndicesCollection.Add(UndoConfigIndices)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Configure")
        End Try
    End Sub
    Private Function GetConfigureCount() As Short
        Try
            If Not m_IsEdited Then Return 0

            Dim tmp As Short = 0
            For x As Integer = 0 To 19
                If QVLanNow(x) <> QVLanVal(x) Then
                    tmp += 1
                End If
            Next
            Return tmp
        Catch

        End Try

        Return 0
    End Function
    Private Function GetUndoCount() As Short
        Try
            If Not m_IsEdited Then Return 0
            Dim tmp As Short = 0
            For x As Integer = 0 To 19
                If QVLanVal(x) <> QVLanNow(x) Then
                    tmp += 1
                End If
            Next
            Return tmp
        Catch
            Return 0
        End Try
    End Function

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            If Not m_IsEdited Then Exit Sub
            Select Case Result
                ' Clears the edited flag only and leaves the undo stacks alone.
                Case ConfigureResult.Success
                    'Configure is ok. Values have already been changed.
                    m_IsEdited = False

                Case ConfigureResult.PartialSuccess
                    'Error occurred. We can remove the item from the undo stack.
                    If (UndoValuesCollection.Count > 0) Then
                        UndoValuesCollection.Remove(UndoValuesCollection.Count)
                    End If
                    If UndoIndicesCollection.Count > 0 Then
                        UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                    End If
            End Select
        Catch

        End Try

    End Sub
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            Values = Nothing
            ArrayIndices = Nothing

            ' Pops the latest pair from both stacks. When nothing is stacked, both outputs
            ' stay Nothing.
            If UndoValuesCollection.Count > 0 Then
                Values = CType(Me.UndoValuesCollection.Item(UndoValuesCollection.Count), System.Array)
                Me.UndoValuesCollection.Remove(UndoValuesCollection.Count)
                ArrayIndices = CType(Me.UndoIndicesCollection.Item(UndoIndicesCollection.Count), System.Array)
                Me.UndoIndicesCollection.Remove(UndoIndicesCollection.Count)

                'I supose that this is the latest...
                m_IsEdited = False
            End If


        Catch

        End Try
    End Sub
    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            ' Incoming data is ignored while the user has pending edits, so a refresh cannot
            ' overwrite them. A disabled control is never refreshed.
            If Me.Enabled And (Not m_IsEdited) Then

                Dim Something As Object
                If Not GroupData Is Nothing Then
                    ' This datapoint's entry is expected to be indexable for slots 0..19.
                    Something = GroupData(Me.dpindex - 1)

                    For x As Integer = 0 To 19
                        QVLanVal(x) = Something(x)
                        ' Baseline and current are set together, so a refresh shows no cell as
                        ' changed.
                        QVLanNow(x) = QVLanVal(x)
                    Next
                    Redraw()
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".RefreshFromArray")
        End Try
    End Sub

    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Try
            ' Matches only when DatapointIndex is one above dpindex. Unlike the text handlers,
            ' this sets the edited flag without comparing against the baseline.
            If DatapointIndex - 1 = dpindex Then
                If QVLanNow(ArrayIndex) <> Value Then
                    QVLanNow(ArrayIndex) = CInt(Value)

                    Redraw()
                    m_IsEdited = True
                    RaiseEvent OnValueChange()
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".SetValue")
        End Try
    End Sub

    Public Sub Reset()
        Try
            For x As Integer = 0 To 19
                QVLanVal(x) = 0
                QVLanNow(x) = 0
            Next
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Zeroes only the current values. Every cell with a nonzero baseline then differs from
    ''' QVLanVal, but the edited flag is not touched here.
    ''' </summary>
    Public Sub ResetData()
        Try
            For x As Integer = 0 To 19
                QVLanNow(x) = 0
            Next
        Catch

        End Try
    End Sub

#End Region

#End Region
    <System.ComponentModel.Category("_VistaNET"), _
System.ComponentModel.Description("The datapoint name from units.xml this control binds to")> _
    Public Property valrevexDpName() As String _


        Get
            Return (Me.dpname)
        End Get
        Set(ByVal Value As String)
            Me.dpname = Value
        End Set
    End Property
    <System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Description("The subscription group index for this datapoint"), _
    System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexGrpIndex() As Integer


        Get
            Return (grpindex)
        End Get
        Set(ByVal Value As Integer)
            Try
                If Value = 0 Then grpindex = 0 Else Me.grpindex = CType(Value, Short)
                If Not Me.h7datapoint Is Nothing Then Me.Init(Me.myUnit, Nothing)

            Catch

            End Try
        End Set
    End Property
    <System.ComponentModel.Category("_VistaNET"), _
System.ComponentModel.Description("Disable the text painting for this control.  Used to disable the control text output.")> _
Public Property valrevexDisableText() As Boolean
        Get
            Return isNotActive
        End Get
        Set(ByVal value As Boolean)
            Try
                isNotActive = value
                Redraw()
            Catch

            End Try

        End Set
    End Property
    ''' <summary>
    ''' Clear the text of all the members.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ClearMembers()
        Dim myControl As qvUpDown
        Try

            ' The TextChanged handler is detached so that blanking the text does not run the
            ' change logic. QVLanNow keeps its values.
            For Each item As Control In Controls
                If item.TabIndex < 20 Then
                    myControl = CType(item, qvUpDown)
                    RemoveHandler myControl.TextChanged, AddressOf CellTextChanged
                    myControl.Text = ""
                    AddHandler myControl.TextChanged, AddressOf CellTextChanged
                End If
            Next
        Catch

        End Try
    End Sub

#Region "quaveVan Methods"
    ''' <summary>
    ''' Return an array of values (1 or more) addressed by this specific control.
    ''' </summary>
    ''' <param name="Values">
    ''' A System.Array - The values to send out
    ''' </param>
    ''' <remarks>
    ''' To be used in the case of configure.
    ''' The returned array is in the form of 
    ''' vValues(n).
    ''' </remarks>
    Public Sub GetValueArray(ByRef Values As System.Array)
        'So i suppose we just need to send out the dplogic and the value of the qvUpDown...
        Values = Nothing

    End Sub
    ''' <summary>
    ''' Return an array of datapoint and array indices (1 or more) addressed by this specific control.
    ''' </summary>
    ''' <param name="ArrayIndices">
    ''' A System.Array - The indices to send out
    ''' </param>
    ''' <remarks>
    ''' ArrayIndices(n,0) contains the datapoint index
    ''' ArrayIndices(n,1) contains the array index
    ''' </remarks>
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        'So i suppose we just need to send out the dplogic and the value of the qvUpDown...
        ArrayIndices = Nothing
    End Sub


#End Region

#Region "Helper routines"
    Private Sub Redraw()
        Dim myControl As qvUpDown
        Try
            For Each item As Control In Controls
                If item.TabIndex < 20 Then
                    myControl = CType(item, qvUpDown)
                    ' The handler is detached while the selection is set, because otherwise
                    ' every redraw would re-enter CellTextChanged and call Redraw again.
                    RemoveHandler myControl.TextChanged, AddressOf CellTextChanged
                    ' For Integer, Nothing is 0, so empty cells and a disabled control both
                    ' show "-". Their Tag "disabled" is what the mouse-over help then shows.
                    If QVLanNow(item.TabIndex) = Nothing Or isNotActive = True Then
                        myControl.SelectedIndex = Me.GetIndex("-")
                        myControl.Tag = "disabled"
                    Else
                        myControl.SelectedIndex = Me.GetIndex(QVLanNow(item.TabIndex).ToString)
                        myControl.Tag = Me.h7datapoint.Description
                    End If
                    AddHandler myControl.TextChanged, AddressOf CellTextChanged
                    Me.SetBackAndForeColor(myControl)
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub
    Private Sub SetBackAndForeColor(ByVal myControl As qvUpDown)
        Try
            Dim tempIndex As Integer = myControl.TabIndex

            myControl.ForeColor = Color.Black

            ' A changed cell is always Wheat and skips alarm colouring, so an edit stays
            ' visible even when the new value is in alarm.
            If isNotActive = False And QVLanNow(tempIndex) <> QVLanVal(tempIndex) Then
                myControl.TextBackColor = Color.Wheat
                Exit Sub
            ElseIf isNotActive = False And Not Me.h7datapoint Is Nothing Then
                ' The colour follows the status the datapoint reports for the current value's
                ' text.
                Select Case Me.h7datapoint.ValueStatus(CStr(QVLanNow(tempIndex)))

                    Case Global.VALREVEX.Service.Enums.DatapointValueStatus.InAlarm
                        myControl.TextBackColor = Color.Red
                        myControl.ForeColor = Color.Yellow
                    Case Global.VALREVEX.Service.Enums.DatapointValueStatus.Caution
                        myControl.TextBackColor = Color.Orange
                    Case Global.VALREVEX.Service.Enums.DatapointValueStatus.Warning
                        myControl.TextBackColor = Color.Lime
                    Case Global.VALREVEX.Service.Enums.DatapointValueStatus.Advice
                        myControl.TextBackColor = Color.LightSkyBlue
                    Case Global.VALREVEX.Service.Enums.DatapointValueStatus.Inhibit
                        myControl.TextBackColor = Color.Yellow
                    Case Global.VALREVEX.Service.Enums.DatapointValueStatus.Fault
                        myControl.TextBackColor = Color.Cornsilk
                    Case Else
                        Me.SetBasicBackColors(myControl)
                End Select
            Else
                Me.SetBasicBackColors(myControl)
            End If
        Catch

        End Try
    End Sub

    Private Sub SetBasicBackColors(ByVal myControl As qvUpDown)
        Try
            If Me.IsReadOnly Or Me.isNotActive Then
                myControl.TextBackColor = Color.FromKnownColor(KnownColor.Control)
            Else
                myControl.TextBackColor = Color.FromKnownColor(KnownColor.Window)
            End If
        Catch

        End Try
    End Sub
    Private Sub LabelEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            RaiseEvent OnHelpDescriptionChange("")
        Catch

        End Try
    End Sub

    Private Sub LabelLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            RaiseEvent OnHelpDescriptionChange("")
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Enter moves focus to the next control. Any key other than a digit or "-" is swallowed.
    ''' </summary>
    Private Sub CellKeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        Try
            Dim myControl As qvUpDown = CType(sender, qvUpDown)
            Select Case e.KeyChar()
                Case Chr(System.Windows.Forms.Keys.Enter)
                    MyBase.SelectNextControl(CType(myControl, System.Windows.Forms.Control), True, True, False, False)
                    e.Handled = True
                Case Else
                    If Not Char.IsDigit(e.KeyChar) And e.KeyChar <> "-" Then
                        e.Handled = True
                    End If
            End Select
        Catch

        End Try
    End Sub

    Private Sub CellTextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim myControl As qvUpDown = CType(sender, qvUpDown)
            Dim myIndex As Integer
            myIndex = myControl.TabIndex
            If myControl.Text = "-" Then
                QVLanNow(myIndex) = 0
            Else
                ' Text that fails ValidVlan leaves the stored value unchanged, so half-typed
                ' input does not overwrite it.
                If Me.ValidVlan(myControl.Text) Then
                    QVLanNow(myIndex) = CInt(myControl.Text)
                End If
            End If
            Me.Redraw()
            ' Recomputed from all cells, so typing a value back to its baseline clears the
            ' edited state again.
            m_IsEdited = Me.checkForConfig
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch

        End Try
    End Sub
    Private Sub CellValidating(ByVal sender As Object, ByVal e As CancelEventArgs)
        Try
            Dim myControl As qvUpDown = CType(sender, qvUpDown)
            If Not Me.ValidVlan(myControl.Text) Then
                ' Cancelling keeps focus in the cell until the text is valid.
                e.Cancel = True
                myControl.Select1(0, 0)
            End If
        Catch

        End Try
    End Sub
    Private Sub CellValidated(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim myControl As qvUpDown = CType(sender, qvUpDown)
            Dim tmpIndex As Integer
            tmpIndex = myControl.TabIndex
            RaiseEvent OnHelpDescriptionChange("")
            ' Any text ending in "-" counts as empty (0). ValidVlan also accepts such text.
            If myControl.Text.EndsWith("-") Then
                QVLanNow(tmpIndex) = 0
            Else
                ' Other text has passed ValidVlan in CellValidating, so it parses within
                ' 0..4094.
                QVLanNow(tmpIndex) = CInt(myControl.Text)
            End If
            Me.Redraw()
            m_IsEdited = Me.checkForConfig
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Returns False for empty text and for numbers outside 0..4094. It returns True for "-",
    ''' and for any unparsable text that ends in "-", such as "12-".
    ''' </summary>
    Private Function ValidVlan(ByVal Setting As String) As Boolean
        Dim tempNumber As Integer
        Try
            Dim returnValue As Boolean = True
            Try
                If Setting = "" Then
                    returnValue = False
                    Exit Try
                ElseIf Setting = "-" Then
                    tempNumber = 0
                    Exit Try
                End If
                tempNumber = Convert.ToInt32(Setting)
                ' 0 is accepted and is stored as an empty cell.
                If tempNumber < 0 Or tempNumber > 4094 Then
                    returnValue = False
                End If
            Catch ex As Exception
                If Not Setting.EndsWith("-") Then
                    returnValue = False
                End If
            End Try
            Return returnValue
        Catch

        End Try
        Return False
    End Function
    Private Sub Cell_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If sender.tag IsNot Nothing Then
                RaiseEvent OnHelpDescriptionChange(CStr(sender.tag))
            Else
                RaiseEvent OnHelpDescriptionChange("")
            End If
        Catch

        End Try
    End Sub

    Private Sub Cell_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            RaiseEvent OnHelpDescriptionChange("")
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Maps a value to its item index: "100" gives 4094 - 100 = 3994. "-", any text ending in
    ''' "-", unparsable text and numbers above 4094 all give 4094, the "-" item. 0 also lands on
    ''' 4094.
    ''' </summary>
    Private Function GetIndex(ByVal myText As String) As Integer
        Try
            Dim tempReturnValue As Integer = 0
            Try
                If myText.EndsWith("-") Then
                    tempReturnValue = 4094
                    Exit Try
                End If
                tempReturnValue = (4094 - CInt(myText))
                If tempReturnValue < 0 Then
                    tempReturnValue = 4094
                End If
            Catch ex As Exception
                tempReturnValue = 4094
            End Try
            Return tempReturnValue
        Catch ex As Exception

        End Try
        Return 0
    End Function
    ''' <summary>
    ''' True as soon as any of the twenty cells differs from its baseline.
    ''' </summary>
    Private Function checkForConfig() As Boolean
        Try
            For x As Integer = 0 To 19
                If QVLanNow(x) <> QVLanVal(x) Then
                    Return True
                End If
            Next
        Catch

        End Try
        Return False
    End Function
#End Region

End Class
