Imports VALREVEX.Service.Extensions
Imports VALREVEX.Service.Data
Imports System.ComponentModel

Public Class valrevexGbeEType
    Inherits UserControl
    Implements DatapointCustomControl
    Const nameEtherType As String = "EtherType"
    Const nameEtherTypeOverride As String = "ETypeOverride"
    '
    Public grpindex As Integer = 0
    Public dpindex As Integer
    Dim dpEtherType As IDatapoint = Nothing
    Dim EtherTypeIndex As Integer
    Dim EtherTypeOverrideIndex As Integer
    ''' <summary>
    ''' Pending values per slot. Only slots 0 to 8 of these ten elements are used.
    ''' </summary>
    Dim EtherTypeNow(9) As String
    ''' <summary>
    ''' Last values read from the device, which pending values are compared against.
    ''' </summary>
    Dim EtherTypeVal(9) As String
    Dim EtherTypeOverrideVal As String
    ''' <summary>
    ''' Parallel undo stacks: one holds the values arrays, the other the (datapoint, slot) index
    ''' arrays.
    ''' </summary>
    Dim UndoIndicesCollection As New Collection
    Dim UndoValuesCollection As New Collection
    Private m_IsEdited As Boolean
    '
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler EtherType.KeyPress, AddressOf EtherType_Keypress
    End Sub

    <Description("The subscription group index for this datapoint"), Category("_VistaNET"), DefaultValue(0)> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return grpindex
        End Get
        Set(ByVal Value As Integer)
            grpindex = Value
        End Set
    End Property

    <DefaultValue(0)> _
      <Description("The subscription datapoint index for this datapoint"), Category("_VistaNET")> _
      Public Property valrevexDpIndex() As Integer
        Get
            Return dpindex
        End Get
        Set(ByVal Value As Integer)
            dpindex = Value
        End Set
    End Property

    Public Sub GetValueArray(ByRef Values As System.Array)
        Dim count As Integer
        Dim myarray As Array

        Try
            If m_IsEdited Then
                ' This is a scratch buffer. At most nine entries are written, and the result is
                ' trimmed to count. An edited control with no differing slot returns an empty
                ' array, not Nothing.
                myarray = Array.CreateInstance(Type.GetType("System.Object"), 38)
                'Now update the config array for the current datapoint
                count = 0
                For i As Integer = 0 To 8
                    'Update valuesarray if dp edited
                    If (EtherTypeNow(i) <> EtherTypeVal(i)) Then
                        myarray.SetValue(EtherTypeNow(i), count)
                        count += 1
                    End If
                Next
                'Now that we know the size of the count, create the returned array
                Values = Array.CreateInstance(Type.GetType("System.Object"), count)
                'Now fill the Values array with the contents of the temporary array
                For index As Integer = 0 To count - 1
                    Values.SetValue(myarray.GetValue(index), index)
                Next
                Return
            End If
            ' Nothing means no edits are pending.
            Values = Nothing
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".GetValueArray")
        End Try

    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        Dim myarray As Array
        Dim count As Integer
        Try

            If m_IsEdited Then
                ' These are scratch rows of (datapoint index, slot). Only the first count rows are
                ' copied out.
                myarray = Array.CreateInstance(Type.GetType("System.Object"), 126, 2)
                'Now update the config array for the current datapoint
                count = 0
                For i As Integer = 0 To 8
                    'Update valuesarray if dp edited
                    If (EtherTypeNow(i) <> EtherTypeVal(i)) Then
                        myarray.SetValue(EtherTypeIndex, count, 0)
                        myarray.SetValue(i, count, 1)
                        count += 1
                    End If
                Next
                'Now that we know the size of the count, create the returned array
                ArrayIndices = Array.CreateInstance(Type.GetType("System.Object"), count, 2)
                'Now fill the ArrayIndices array with the contents of the temporary array
                For index As Integer = 0 To count - 1
                    ArrayIndices.SetValue(myarray.GetValue(index, 0), index, 0)
                    ArrayIndices.SetValue(myarray.GetValue(index, 1), index, 1)
                Next
                Return
            End If
            ArrayIndices = Nothing
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".GetIndicesArray")
        End Try

    End Sub

    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.CustomControlGbeEType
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
        'The BothSides parameter is always true for the UDT control. Therefore nothing is done with this parameter.
        Return GetConfigureCount()
    End Function

    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            If UndoValuesCollection.Count = 0 Then
                Return 0
            End If
            ' This is the length of the newest undo values array, or 0 when the history is empty.
            Return CType(UndoValuesCollection.Item(UndoValuesCollection.Count), System.Array).Length
        End Get
    End Property

    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            'Fill the datapointandarrayindices array
            Try
                Dim count As Integer = 10

                Dim myarray As Array = Array.CreateInstance(Type.GetType("System.Int32"), count, 2)
                Dim index As Integer = 0
                For i As Integer = 0 To 8
                    ' Reported datapoint indices are one-based, so EtherTypeIndex is shifted up by
                    ' one. Rows 0 to 8 are filled, one per slot, and row 9 stays 0,0.
                    myarray.SetValue(EtherTypeIndex + 1, index, 0)
                    myarray.SetValue(i, index, 1)
                    index += 1
                Next
                'Return this array as the DpAndArrayIndices
                Return myarray
            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name & ".DpAndArrayIndices")
                Return Nothing
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Every value gets tag 0.
    ''' </summary>
    Public Function ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function

    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            ' The control reports read access.
            Return DatapointAccess.AccessRead
        End Get
    End Property


    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        ' Initialize the control

        Try
            Dim indexSubStack As Integer
            Dim myUnit As IUnit = CType(Obj, IUnit)
            'Decrement indexSubstack before assigning it, since in VB.NET the arrays start at 0, whereas in PTool they start at 1
            indexSubStack = grpindex - 1

            'Assign the EtherTypeIndex
            EtherTypeIndex = myUnit.DatapointIndexByName(indexSubStack, nameEtherType)
            EtherTypeOverrideIndex = myUnit.DatapointIndexByName(indexSubStack, nameEtherTypeOverride)

            dpEtherType = myUnit.DatapointByName(indexSubStack, nameEtherType)

            'Fill the combo box
            FillCombo(EtherType)
            ' This is cleared before the initial refresh, because RefreshFromArray does nothing
            ' while edits are pending.
            m_IsEdited = False
            Me.Enabled = True
            If Data IsNot Nothing Then RefreshFromArray(Data)
        Catch ex As Exception
            ' A failed init leaves the control disabled, and RefreshFromArray then ignores all
            ' data.
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub


    '-----------------------------
    'Fills a combobox using the allowedvalues of dpEtherType
    '-----------------------------
    Private Sub FillCombo(ByVal myCombo As ComboBox)
        Dim i As Integer
        Dim valNow As String
        Dim newvalues() As String
        Try
            myCombo.Items.Clear()
            newvalues = dpEtherType.AllowedValues
            valNow = String.Empty
            For i = 0 To newvalues.Length - 1
                valNow = newvalues(i)
                'Add all the numeric values to the PortMode combobox...
                Select Case valNow
                    ' These placeholder values are listed without the units suffix. Blank entries
                    ' are skipped, and every other value gets dpEtherType.Units appended.
                    Case "-", "Unknown", "Disabled"
                        myCombo.Items.Add(valNow)
                    Case "", " "
                        Continue For
                    Case Else
                        myCombo.Items.Add(valNow & dpEtherType.Units)
                End Select
            Next
        Catch ex As Exception
            myCombo.Text = ""
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub


    ''' <summary>
    ''' This restores every slot from the device values without sending anything. Undo history is
    ''' untouched.
    ''' </summary>
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        ' Cancel all changes that were not configured to the device yet
        ' i.e. Undo all edits that were done so far on the dialog itself
        If m_IsEdited Then
            'Recover the values and mark it as not edited.
            m_IsEdited = False
            For i As Integer = 0 To 8
                EtherTypeNow(i) = EtherTypeVal(i)
            Next
            Redraw()
        End If
    End Sub

    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ' Configure all the changes done so far on the dialog  to the device
        ' assemble two arrays with values
        ' one for the edited values, the other one for the undo edits
        ConfigValues = Nothing
        ConfigIndices = Nothing

        Try
            If Not m_IsEdited Then
                Return
            End If
            ' These sizes must equal the number of differing slots counted in the loops below, or
            ' SetValue would run past the arrays.
            Dim ConfigCount As Short = GetConfigureCount()
            Dim ValZero As Integer
            Dim UndoCount As Short = GetUndoCount()
            ConfigIndices = Array.CreateInstance(Type.GetType("System.Int32"), ConfigCount, 2)
            ConfigValues = Array.CreateInstance(Type.GetType("System.Object"), ConfigCount)
            Dim myUndoIndicesArray As Array = Array.CreateInstance(Type.GetType("System.Int32"), UndoCount, 2)
            Dim myUndoValuesArray As Array = Array.CreateInstance(Type.GetType("System.Object"), UndoCount)
            'Now update the config array for the current datapoint
            ValZero = 0

            ' Only slots whose pending value differs from the last device value are sent. For
            ' example, if slots 2 and 5 changed, ConfigIndices is
            ' {(EtherTypeIndex,2),(EtherTypeIndex,5)} and ConfigValues is {Now(2),Now(5)}.
            For i As Integer = 0 To 8
                'Update valuesarray if dp edited
                If (EtherTypeNow(i) <> EtherTypeVal(i)) Then
                    ConfigIndices.SetValue(EtherTypeIndex, ValZero, 0)
                    ConfigIndices.SetValue(i, ValZero, 1)
                    ConfigValues.SetValue(EtherTypeNow(i), ValZero)
                    ValZero += 1
                End If
            Next
            'Now prepare the undo arrays
            ValZero = 0
            ' The undo arrays cover the same slots in the same order, but hold the device values.
            ' In the example above, they hold {Val(2),Val(5)}.
            For i As Integer = 0 To 8
                'Update valuesarray if dp edited
                If (EtherTypeVal(i) <> EtherTypeNow(i)) Then
                    myUndoIndicesArray.SetValue(EtherTypeIndex, ValZero, 0)
                    myUndoIndicesArray.SetValue(i, ValZero, 1)
                    myUndoValuesArray.SetValue(EtherTypeVal(i), ValZero)
                    ValZero += 1
                End If
            Next
            'Finally add the undo arrays
            UndoValuesCollection.Add(myUndoValuesArray)
            UndoIndicesCollection.Add(myUndoIndicesArray)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Configure")
        End Try
    End Sub

    Private Function GetConfigureCount() As Integer

        Dim CountB4 As Integer
        Try
            ' This counts the slots to send and returns 0 when nothing is pending or the count
            ' fails.
            If Not m_IsEdited Then Return 0

            Dim ConfigCount As Integer = 0
            'Prepare the change for the primary values
            For i As Integer = 0 To 8
                'Update valuesarray if dp edited
                If (EtherTypeNow(i) <> EtherTypeVal(i)) Then CountB4 += 1
            Next
            ConfigCount += CountB4
            Return ConfigCount
        Catch : End Try
        Return 0
    End Function

    Private Function GetUndoCount() As Integer

        ' This is the same count as GetConfigureCount, because each changed slot gets one undo
        ' entry.
        If Not m_IsEdited Then Return 0
        Dim UndoCount As Integer
        Dim CountAfter As Integer = 0
        UndoCount = 0
        'Prepare the change for the primary values
        For i As Integer = 0 To 8
            'Update valuesarray if dp edited
            If (EtherTypeVal(i) <> EtherTypeNow(i)) Then
                CountAfter += 1
            End If
        Next
        UndoCount += CountAfter
        Return UndoCount
    End Function

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try

            ' Set all configured changes as undoable
            ' Set all configured changes as uneditable (since they are configured now)
            If m_IsEdited Then
                Select Case Result
                    ' Accepted clears the pending state, so RefreshFromArray takes device updates
                    ' again.
                    Case ConfigureResult.ConfigureAccepted
                        m_IsEdited = False
                    ' Rejected drops the undo values and indices entries that Configure pushed for
                    ' this attempt.
                    Case ConfigureResult.ConfigureRejected
                        ' Remove undo actions
                        If UndoValuesCollection.Count > 0 Then UndoValuesCollection.Remove(UndoValuesCollection.Count)
                        If UndoIndicesCollection.Count > 0 Then UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                End Select
            End If
        Catch e As Exception
            RaiseEvent PassError(e, Me.Name & ".ConfigureDone")
        End Try
    End Sub

    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        ' Undo the last configuration
        ' i.e. configure the edits recovered from the undo list
        ' the values to set this undo are located in the values array and the undo indices
        ' list has the indices for the values that need to be undone.

        Try
            Values = Nothing
            ArrayIndices = Nothing
            If UndoValuesCollection.Count > 0 Then
                ' Collection is one-based, so Item(Count) is the newest entry. Undo therefore
                ' restores the most recent configure first.
                Values = CType(UndoValuesCollection.Item(UndoValuesCollection.Count), System.Array)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)
                ArrayIndices = CType(UndoIndicesCollection.Item(UndoIndicesCollection.Count), System.Array)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                ' After an undo, device updates are accepted again through RefreshFromArray.
                m_IsEdited = False
            End If
        Catch e As Exception
            RaiseEvent PassError(e, Me.Name & ".Undo")
        End Try
    End Sub

    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray

        Try
            ' Device updates are ignored while edits are pending, so a refresh cannot overwrite a
            ' selection that is not yet configured.
            If Me.Enabled And Not m_IsEdited Then
                If GroupData IsNot Nothing Then
                    Dim ETypeValueArray As Array
                    Dim ETypeOverrideArray As Array
                    'Code for IsEnabled dp.
                    ETypeValueArray = CType(GroupData.GetValue(EtherTypeIndex), Array)
                    ETypeOverrideArray = CType(GroupData.GetValue(EtherTypeOverrideIndex), Array)
                    ' Each element of GroupData is an array indexed by slot. Only the first value
                    ' of the override array is read.
                    For j As Integer = 0 To 7 'J <=7 is added because of a bug in the unit e. the etype and etypeOverride.
                        EtherTypeVal(j) = CStr(ETypeValueArray.GetValue(j))
                        EtherTypeNow(j) = CStr(EtherTypeVal.GetValue(j))
                    Next
                    EtherTypeOverrideVal = CStr(ETypeOverrideArray.GetValue(0))
                    Redraw()
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdateArrays")
        End Try

    End Sub

    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        ' Set one datapoint's value from the device database
        Dim tmpEval As String
        Try
            ' Device-side datapoint indices are one-based, like the rows from
            ' DatapointAndArrayIndices, so one is subtracted before comparing with EtherTypeIndex.
            Select Case DatapointIndex - 1
                Case EtherTypeIndex
                    'Check that a datapoint for Etype has come in
                    tmpEval = CStr(Value)
                    ' An unchanged value returns early, so no redraw or change event is raised.
                    If EtherTypeNow(ArrayIndex) = tmpEval Then Return
                    EtherTypeNow(ArrayIndex) = tmpEval
                    Redraw()
                    m_IsEdited = True
                    RaiseEvent OnValueChange()
            End Select
        Catch e As Exception
            RaiseEvent PassError(e, Me.Name & ".SetValue")
        End Try
    End Sub

    Public Sub Reset()
        'This resets the custom control to the original (default) empty state.  This is called
        ' If a device is disconnected
        Try
            ' Both the device values and the pending values are cleared, so no slot differs
            ' afterwards. The edit flag, the undo history and the display are left as they are.
            For i As Integer = 0 To 8
                EtherTypeVal(i) = ""
                EtherTypeNow(i) = ""
            Next
            EtherTypeOverrideVal = ""
        Catch e As Exception
            RaiseEvent PassError(e, Me.Name & ".Reset")
        End Try
    End Sub


    Public Sub ResetData()
        'This resets the custom control to the original (default) empty state.  This is called
        ' If a device is disconnected
        Try
            ' This is the same clearing as Reset. The edit flag and the undo history are kept.
            For i As Integer = 0 To 8
                EtherTypeVal(i) = ""
                EtherTypeNow(i) = ""
            Next
            EtherTypeOverrideVal = ""
        Catch e As Exception
            RaiseEvent PassError(e, Me.Name & ".ResetData")
        End Try
    End Sub

    Private Sub Redraw()

        Try
            Dim myindex As Integer
            ' A dpindex of 10 shows slot 8. Any other dpindex is used directly as the slot and
            ' must be 0 to 8.
            If Me.dpindex = 10 Then
                myindex = 8
            Else : myindex = Me.dpindex
            End If
            ' TextChanged is detached while Text is set here, because EtherType_IndexChanged calls
            ' Redraw and would otherwise run again for every redraw. It is attached again at the
            ' end, so the first Redraw is what subscribes it.
            RemoveHandler EtherType.TextChanged, AddressOf EtherType_IndexChanged
            EtherType.Text = EtherTypeNow(myindex)
            ' The tag holds the description of the shown value, and ComboEnter shows it as hover
            ' help.
            EtherType.Tag = dpEtherType.AllowedValueDescription(dpEtherType.AllowedValueIndex(EtherType.Text))
            'Check if a configure needed..
            If EtherTypeNow(myindex) <> EtherTypeVal(myindex) Then
                EtherType.BackColor = Color.Wheat
            Else
                EtherType.BackColor = SystemColors.Window
            End If
            AddHandler EtherType.TextChanged, AddressOf EtherType_IndexChanged

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Redraw")
        End Try
    End Sub

    Private Sub EtherType_IndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EtherType.SelectedIndexChanged
        Dim myindex As Integer
        Dim EtherTypeEnabled As Integer
        Dim i As Integer
        Try
            EtherTypeEnabled = -1 'SET EtherTypeEnabled to -1 as an index for invalid value.
            If Me.dpindex = 10 Then
                myindex = 8
            Else
                myindex = Me.dpindex
            End If

            ' Only the slot this control shows is taken from the combo. The other slots keep their
            ' values.
            EtherTypeNow(myindex) = EtherType.Text
            If EtherTypeNow(myindex) <> EtherTypeVal(myindex) Then
                EtherType.BackColor = Color.Wheat
            Else
                EtherType.BackColor = SystemColors.Window
            End If
            'get index for the latest etype which is enabled.
            For i = 0 To 8
                If EtherTypeNow(i) <> "-" Then
                    EtherTypeEnabled = i
                    Exit For
                End If
            Next
            Redraw()
            m_IsEdited = checkForConfig()
            If m_IsEdited Then
                RaiseEvent OnValueChange()
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".EtherType_ValueChanged")
        End Try
    End Sub
    Private Sub EType_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EtherType.Enter
        Dim i As Integer

        Dim strTemp As String
        Dim tempvalues() As String
        Try
            If dpEtherType IsNot Nothing Then
                tempvalues = dpEtherType.AllowedValues
                If tempvalues Is Nothing Then Exit Sub
                'Add all the numeric values tothe PortMode combobox...
                EtherType.Items.Clear()
                For i = 0 To tempvalues.Length - 1
                    strTemp = tempvalues(i).ToString
                    ' On focus the list is rebuilt from the raw allowed values, without units and
                    ' without "-".
                    If strTemp <> "-" Then EtherType.Items.Add(tempvalues(i))
                Next
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".PortMode_DropDown")
        End Try
    End Sub
    Private Sub EtherType_Keypress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        ' Typed keys are swallowed, so the text can only come from the list.
        e.Handled = True
    End Sub
    Private Function checkForConfig() As Boolean
        Try
            For i As Integer = 0 To 8
                If (EtherTypeNow(i) <> EtherTypeVal(i)) Then
                    Return True
                End If
            Next
            ' If no slot differs, nothing is pending. Selecting the original value again therefore
            ' clears the edited flag.
            Return False
        Catch
            Return False
        End Try
    End Function

    Private Sub ComboEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EtherType.MouseEnter
        RaiseEvent OnHelpDescriptionChange(CStr(EtherType.Tag))
    End Sub
    Private Sub CellLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles EtherType.MouseLeave, lblEType.MouseLeave
        ' Leaving either control clears the help text.
        RaiseEvent OnHelpDescriptionChange("")
    End Sub
    Private Sub Title_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEType.MouseEnter
        Try
            If sender Is Nothing Then Return
            ' Hovering the label shows the datapoint description rather than the value
            ' description.
            RaiseEvent OnHelpDescriptionChange(dpEtherType.Description)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Title_Enter")
        End Try
    End Sub

End Class
