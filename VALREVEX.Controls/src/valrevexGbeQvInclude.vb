' Presents 25 numbered slots as a grid of labels and coloured checkboxes bound to one array
' datapoint of a unit group, which Init finds by name. Two string arrays drive everything:
' IncludeVal holds the values last read from the device and IncludeNow the edited ones. Any slot
' where they differ counts as a pending change and is shaded wheat. Init and RefreshFromArray load
' both arrays, while clicks and SetValue change only IncludeNow. Configure packs the differing
' slots for sending and pushes their old values onto an undo stack, which ConfigureDone and Undo
' then settle or pop; Cancel copies IncludeVal back over IncludeNow.
Imports System.ComponentModel

Imports VALREVEX.Service.Extensions
Imports VALREVEX.Service.Validation
Imports VALREVEX.Service.Data

Public Class valrevexGbeQvInclude
  Implements DatapointCustomControl


#Region "Global Declarations and Properties"

  ''' <summary>
  ''' Raised with the 0-based slot index and its new string when a click changes a slot, a device
  ''' refresh differs from the shown value, or Cancel runs.
  ''' </summary>
  Public Event UpdateIncludes(ByVal idx As Integer, ByVal include As String)
  Public grpindex As Short = 0
  Dim dpName As String = "QvInclude"
  Dim dpInclude As IDatapoint = Nothing
  Dim IncludeIndex As Short
  ''' <summary>
  ''' Each array has 26 elements, but only slots 0 to 24 are read or written; "Include" is the only
  ''' string that shows as checked.
  ''' </summary>
  Dim IncludeNow(25) As String
  Dim IncludeVal(25) As String
  ''' <summary>
  ''' Parallel stacks of undo snapshots, one entry per Configure; Collection is 1-based, so the item
  ''' at Count is the newest.
  ''' </summary>
  Dim UndoIndicesCollection As New Collection
  Dim UndoValuesCollection As New Collection

#End Region

  Public Sub New()
    ' This call is required by the Windows Form Designer.
    Me.InitializeComponent()

    ' Add any initialization after the InitializeComponent() call.
    For idx As Integer = 0 To 49
      ' Indices 0 to 24 make the slot labels and 25 to 49 the checkboxes, and the TabIndex set
      ' here is what Redraw and the handlers use to find the slot. Thirteen rows fill a column
      ' before wrapping 252 pixels right: idx 15 lands in column 1, row 2, so Top = 22 + 2 * 20 =
      ' 62 and Left = 8 + 252 = 260.
      Select Case idx
        Case Is < 25
          Dim lblVid As New Label
          With lblVid
            .AutoSize = False
            .Height = 20
            .Width = 24
            .Top = 22 + (idx Mod 13) * .Height
            .Left = 8 + (idx \ 13) * 252
            .TabIndex = idx
            .Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
            .TextAlign = ContentAlignment.MiddleLeft
            .BorderStyle = BorderStyle.None
            .Name = "lblVid" & idx + 1
            .Text = idx + 1
            AddHandler .MouseEnter, AddressOf LabelEnter
            AddHandler .MouseLeave, AddressOf CellLeave
          End With
          Me.Controls.Add(lblVid)
        Case Is < 50
          Dim chkInclude As New CheckboxClr
          With chkInclude
            .Height = 20
            .Width = 21
            ' Checkbox 40 is slot 15 and gets the same row as label 15, at Left = 40 + 252 = 292,
            ' beside its number.
            .Top = 22 + ((idx - 25) Mod 13) * .Height
            .Left = 40 + ((idx - 25) \ 13) * 252
            .TabIndex = idx
            .Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
            .CheckAlign = ContentAlignment.MiddleLeft
            .Name = "Include" & idx - 25 + 1
            AddHandler .CheckedChanged, AddressOf IncludeChanged
            AddHandler .MouseEnter, AddressOf IncludeEnter
            AddHandler .MouseLeave, AddressOf CellLeave
          End With
          Me.Controls.Add(chkInclude)
      End Select
    Next
  End Sub


#Region "Addon Properties"

  ''' <summary>
  ''' Init reads group grpindex - 1, so this index is 1-based.
  ''' </summary>
  <Category("_VistaNET"), _
 Description("The subscription group index for this datapoint"), _
 DefaultValue(0)> _
    Public Property valrevexGrpIndex() As Integer
    Get
      Return grpindex
    End Get
    Set(ByVal Value As Integer)
      grpindex = Value
    End Set
  End Property

  <Category("_VistaNET"), _
   Description("The datapoint name from units.xml this control binds to")> _
  Public Property valrevexDpName() As String
    Get
      Return dpName
    End Get
    Set(ByVal Value As String)
      dpName = Value
    End Set
  End Property

  ''' <summary>
  ''' Indexed by 0-based slot; setting a value repaints but leaves IsEdited unchanged and raises no
  ''' event.
  ''' </summary>
  Default Public Property Include(ByVal Idx As Integer) As String
    Get
      Return IncludeNow(Idx)
    End Get
    Set(ByVal Value As String)
      IncludeNow(Idx) = Value
      Redraw()
    End Set
  End Property

  ''' <summary>
  ''' Returns only the values of slots where IncludeNow differs from IncludeVal, in slot order and
  ''' sized to that count: with slots 3 and 7 changed, Values holds IncludeNow(3) and IncludeNow(7).
  ''' A 25-element scratch array collects them first because the count is unknown until the loop
  ''' ends. Values is Nothing while nothing is edited.
  ''' </summary>
  Public Sub GetValueArray(ByRef Values As System.Array)
    If m_IsEdited Then
      'Txd values to device
      Dim idxCount As Integer
      Dim idx As Integer
      Dim Val As Object = Array.CreateInstance(System.Type.GetType("System.Object"), 25)
      idxCount = 0
      For idx = 0 To 25 - 1
        If IncludeNow(idx) <> IncludeVal(idx) Then
          Val.SetValue(IncludeNow(idx), idxCount)
          idxCount = idxCount + 1
        End If
      Next idx
      Values = Array.CreateInstance(System.Type.GetType("System.Object"), idxCount)
      For idx = 0 To idxCount - 1
        Values.SetValue(Val.getValue(idx), idx)
      Next
    Else
      Values = Nothing
    End If
  End Sub

  ''' <summary>
  ''' Row k pairs the datapoint index with the slot of the k-th value from GetValueArray, e.g.
  ''' (IncludeIndex, 3) and (IncludeIndex, 7), so both must be read while the two arrays are
  ''' unchanged.
  ''' </summary>
  Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
    If m_IsEdited Then
      'Txd values to device
      Dim idxCount As Integer
      Dim idx As Integer
      Dim Idc As Object = Array.CreateInstance(System.Type.GetType("System.Object"), 25, 2)
      idxCount = 0
      For idx = 0 To 25 - 1
        If IncludeNow(idx) <> IncludeVal(idx) Then
          Idc.SetValue(IncludeIndex, idxCount, 0)
          Idc.SetValue(idx, idxCount, 1)
          idxCount = idxCount + 1
        End If
      Next idx
      ArrayIndices = Array.CreateInstance(System.Type.GetType("System.Object"), idxCount, 2)
      For idx = 0 To idxCount - 1
        ArrayIndices.SetValue(Idc.getValue(idx, 0), idx, 0)
        ArrayIndices.SetValue(Idc.getValue(idx, 1), idx, 1)
      Next
    Else
      ArrayIndices = Nothing
    End If
  End Sub

  Public Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
  Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange

  Public Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

  Public ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
    Get
      Return DatapointCustomControlTypes.QvAssignment
    End Get
  End Property

  Public ReadOnly Property valrevexBaseControlGrpIndex() As Integer Implements DatapointCustomControl.GroupIndex
    Get
      Return grpindex
    End Get
  End Property

  ''' <summary>
  ''' Set by SetValue and checkbox edits, cleared by Init, Cancel, Undo and a Done result; while
  ''' set, RefreshFromArray ignores device data.
  ''' </summary>
  Dim m_IsEdited As Boolean
  Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
    Get
      Return m_IsEdited
    End Get
  End Property

  Public Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
    Return GetConfigureCount()
  End Function

  ''' <summary>
  ''' Reports the slot count of the newest undo snapshot, or 0 when the stack is empty.
  ''' </summary>
  Public ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
    Get
      If UndoValuesCollection.Count = 0 Then Return 0
      Return UndoValuesCollection(UndoValuesCollection.Count).Length
    End Get
  End Property

  ''' <summary>
  ''' Lists all 25 slots regardless of edits; column 0 holds the datapoint index plus one, the
  ''' 1-based form SetValue expects, and column 1 the slot 0 to 24.
  ''' </summary>
  Public ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
    Get
      'Build array for all indices
      Dim ArraySize As Integer = 25
      Dim idx As Integer
      Dim idxCount As Integer
      Dim Idc As System.Array

      Try
        Idc = System.Array.CreateInstance(System.Type.GetType("System.Int16"), ArraySize, 2)
        idxCount = 0
        For idx = 0 To 25 - 1
          Idc(idxCount, 0) = IncludeIndex + 1
          Idc(idxCount, 1) = idx
          idxCount = idxCount + 1
        Next idx
        Return Idc
      Catch ex As Exception
        RaiseEvent PassError(ex, Me.Name & ".DpAndArrayIndices")
        Return Nothing
      End Try
    End Get
  End Property

  Public Function ValueTag(ByVal Val As Object) As Byte
    Return 0
  End Function

  Public ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
    Get
      Return DatapointAccess.ReadWrite
    End Get
  End Property

#End Region

#Region "Configuration Methods"

  ''' <summary>
  ''' Obj must be an IUnit; any failure in the lookup or the first refresh disables the control and
  ''' reports through PassError.
  ''' </summary>
  Public Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
    Try
      Dim D As IUnit
      Dim g As IGroup

      D = Obj
      g = D.Groups(grpindex - 1)

      IncludeIndex = g.DatapointIndexByName(dpName)
      dpInclude = g.Datapoints(IncludeIndex)

      'Set base properties
      m_IsEdited = False 'Flag for unsaved data

      ' Enabling comes before the refresh because RefreshFromArray does nothing while the control
      ' is disabled.
      Me.Enabled = True
      If Data IsNot Nothing Then
        RefreshFromArray(Data)
      End If

    Catch ex As Exception
      Me.Enabled = False
      RaiseEvent PassError(ex, Me.Name & ".Init")
    End Try

  End Sub

  ''' <summary>
  ''' Restores every slot to its device value, repaints and raises UpdateIncludes for all 25 slots;
  ''' with nothing edited it does nothing.
  ''' </summary>
  Public Sub Cancel() Implements DatapointCustomControl.Cancel
    If m_IsEdited Then
      m_IsEdited = False
      Dim idx As Integer
      For idx = 0 To 24
        IncludeNow(idx) = IncludeVal(idx)
      Next idx
      Redraw()
      For idx = 0 To 24
        RaiseEvent UpdateIncludes(idx, IncludeNow(idx))
      Next
    End If
  End Sub

  ''' <summary>
  ''' Both outputs stay Nothing unless edits are pending. Otherwise row i of ConfigIndices holds
  ''' (IncludeIndex, slot) and ConfigValues(i) its new value, while the same slots with their
  ''' IncludeVal values are pushed onto the undo stacks. IsEdited stays set until ConfigureDone
  ''' reports Done.
  ''' </summary>
  Public Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
    ConfigValues = Nothing
    ConfigIndices = Nothing

    Try
      If Not m_IsEdited Then Exit Sub

      'Temp vars
      Dim CntUx As Short = GetConfigureCount()
      ' Both counts test the same slots, so the send and undo arrays have equal length.
      Dim CntOx As Short = GetUndoCount()
      ConfigIndices = System.Array.CreateInstance(System.Type.GetType("System.Int16"), CntUx, 2)
      ConfigValues = System.Array.CreateInstance(System.Type.GetType("System.Object"), CntUx)
      Dim IxcOx As System.Array = System.Array.CreateInstance(System.Type.GetType("System.Int16"), CntOx, 2)
      Dim ValOx As System.Array = System.Array.CreateInstance(System.Type.GetType("System.Object"), CntOx)

      Dim i As Integer = 0
      Dim r As Integer 'row index

      For r = 0 To 24
        If IncludeNow(r) <> IncludeVal(r) Then
          'Changed value! Pack value array with value at current index
          ConfigIndices(i, 0) = IncludeIndex
          ConfigIndices(i, 1) = r
          ConfigValues(i) = IncludeNow(r)

          i = i + 1
        End If
      Next r

      'setup UNDO array
      Dim u As Integer = 0
      For r = 0 To 24
        If IncludeVal(r) <> IncludeNow(r) Then
          'Changed value! Pack value array with value at current index
          IxcOx(u, 0) = IncludeIndex
          IxcOx(u, 1) = r
          ValOx(u) = IncludeVal(r)

          u = u + 1
        End If
      Next r

      ' Each call pushes one snapshot, so calling Configure again before ConfigureDone stacks
      ' another entry.
      UndoValuesCollection.Add(ValOx)
      UndoIndicesCollection.Add(IxcOx)
    Catch ex As Exception
      RaiseEvent PassError(ex, Me.Name & ".Configure")
    End Try
  End Sub

  ''' <summary>
  ''' Counts slots whose edited value differs from the device value; an exception yields 0.
  ''' </summary>
  Private Function GetConfigureCount() As Short
    Try
      If Not m_IsEdited Then Return 0

      'this is Tx!
      Dim r As Integer
      Dim CntX As Short = 0
      'Txd values to device
      For r = 0 To 24
        If (IncludeNow(r) <> IncludeVal(r)) Then
          CntX = CntX + 1
        End If
      Next r

      Return CntX
    Catch
    End Try
    Return 0
  End Function

  Private Function GetUndoCount() As Short
    If Not m_IsEdited Then
      Return 0
    End If

    'this is Tx!
    Dim r As Integer
    Dim CntX As Short = 0
    'Txd values to device
    For r = 0 To 24
      If (IncludeVal(r) <> IncludeNow(r)) Then
        CntX = CntX + 1
      End If
    Next r

    Return CntX
  End Function

  ''' <summary>
  ''' Done clears IsEdited but keeps the undo entry for a later Undo; NotDone discards the snapshot
  ''' Configure just pushed.
  ''' </summary>
  Public Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
    Try
      If m_IsEdited Then
        Select Case Result
          Case ConfigureResult.Done
            m_IsEdited = False

          ' This Case is empty, so Partial keeps both the pending edits and the undo entry.
          Case ConfigureResult.Partial
          Case ConfigureResult.NotDone
            If UndoValuesCollection.Count > 0 Then
              UndoValuesCollection.Remove(UndoValuesCollection.Count)
            End If
            If UndoIndicesCollection.Count > 0 Then
              UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
            End If
        End Select
      End If

    Catch ex As Exception
      RaiseEvent PassError(ex, Me.Name & ".ConfigureDone")
    End Try
  End Sub

  ''' <summary>
  ''' Pops the newest snapshot and hands back the old values with their (datapoint, slot) indices
  ''' for sending. IncludeNow and IncludeVal are left as they were; clearing IsEdited lets the next
  ''' RefreshFromArray overwrite both.
  ''' </summary>
  Public Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
    Try
      Values = Nothing
      ArrayIndices = Nothing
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

  Public Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
    Try
      ' Skipping while edits are pending keeps incoming device data from overwriting unsent
      ' changes.
      If Me.Enabled And
       Not m_IsEdited Then
        If GroupData IsNot Nothing Then
          ' The element at IncludeIndex is itself an array holding at least 25 slot values.
          Dim Data As System.Array = GroupData.GetValue(IncludeIndex)
          For idx As Integer = 0 To 25 - 1
            ' Only slots whose device value differs from the shown one raise the event; afterwards
            ' both arrays equal the device data, so no slot stays shaded.
            If Data(idx) <> IncludeNow(idx) Then
              RaiseEvent UpdateIncludes(idx, Data(idx))
            End If
            IncludeVal(idx) = Data(idx)
            IncludeNow(idx) = IncludeVal(idx)
          Next
          Redraw()
        End If
      End If
    Catch ex As Exception
      RaiseEvent PassError(ex, Me.Name & ".UpdateArrays")
    End Try
  End Sub

#End Region

#Region "Bound Bits and Value Label Methods"

  ''' <summary>
  ''' DatapointIndex is 1-based, matching DatapointAndArrayIndices; other datapoints are ignored.
  ''' Any change to the current value marks the control edited, even one equal to the device value.
  ''' </summary>
  Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
    Try
      Dim IDX As Integer = DatapointIndex - 1

      If IDX = IncludeIndex AndAlso IncludeNow(ArrayIndex) <> Value Then
        IncludeNow(ArrayIndex) = Value
        Redraw()
        m_IsEdited = True
        RaiseEvent OnValueChange()
      End If

    Catch ex As Exception
      RaiseEvent PassError(ex, Me.Name & ".SetValue")
    End Try
  End Sub

  ''' <summary>
  ''' Stores the string "False" in every slot, which Redraw shows unchecked; it does not repaint,
  ''' touch IsEdited or raise events. ResetData does the same.
  ''' </summary>
  Public Sub Reset()
    Try
      Dim Idx As Integer
      For Idx = 0 To 24
        IncludeVal(Idx) = CStr(False)
        IncludeNow(Idx) = CStr(False)
      Next Idx
    Catch ex As Exception
      RaiseEvent PassError(ex, Me.Name & ".Reset")
    End Try
  End Sub

  Public Sub ResetData()
    Try
      Dim Idx As Integer
      For Idx = 0 To 24
        IncludeVal(Idx) = CStr(False)
        IncludeNow(Idx) = CStr(False)
      Next Idx
    Catch ex As Exception
      RaiseEvent PassError(ex, Me.Name & ".ResetData")
    End Try
  End Sub

  ''' <summary>
  ''' TabIndex \ 25 is 1 only for the checkboxes, so labels are skipped. dpInclude comes from Init;
  ''' before Init the Tag line throws and the error goes to PassError.
  ''' </summary>
  Private Sub Redraw()
    Try
      Dim subidx, cellidx As Integer
      Dim row As Integer

      For Each Idx As Control In Me.Controls
        cellidx = Idx.TabIndex
        subidx = cellidx \ 25
        row = cellidx Mod 25
        Select Case subidx
          Case 1
            Idx.Visible = True
            With CType(Idx, CheckboxClr)
              ' Detaching the handler while Checked is set keeps a repaint from firing
              ' IncludeChanged and becoming an edit.
              RemoveHandler .CheckedChanged, AddressOf IncludeChanged
              .Checked = (IncludeNow(row) = "Include")
              .Tag = dpInclude.Description
              If IncludeNow(row) <> IncludeVal(row) Then
                .CheckBoxColor = Color.Wheat
              Else
                .CheckBoxColor = SystemColors.Window
              End If
              AddHandler .CheckedChanged, AddressOf IncludeChanged
            End With
        End Select

      Next Idx

    Catch ex As Exception
      RaiseEvent PassError(ex, Me.Name & ".Redraw")
    End Try
  End Sub

#End Region

  Private Sub IncludeChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Dim col As Integer
    Try
      Dim c As CheckboxClr = CType(sender, CheckboxClr)
      ' A click on TabIndex 30 changes slot 5: checked stores "Include", unchecked "-".
      col = c.TabIndex Mod 25

      If c.Checked Then
        IncludeNow(col) = "Include"
      Else
        IncludeNow(col) = "-"
      End If

      If IncludeNow(col) <> IncludeVal(col) Then
        c.CheckBoxColor = Color.Wheat
      Else
        c.CheckBoxColor = SystemColors.Window
      End If

      Redraw()
      ' Recomputed over all slots so that unchecking a box back to its device value clears
      ' IsEdited; OnValueChange fires only while some slot differs, but UpdateIncludes fires on
      ' every click.
      m_IsEdited = checkForConfig()
      If m_IsEdited Then
        RaiseEvent OnValueChange()
      End If

      RaiseEvent UpdateIncludes(col, IncludeNow(col))

    Catch ex As Exception
      RaiseEvent PassError(ex, Me.Name & ".Include_CheckedChanged")
    End Try
  End Sub

  Private Function checkForConfig() As Boolean
    Try
      Dim Idx As Integer
      For idx = 0 To 24
        If IncludeNow(idx) <> IncludeVal(idx) Then
          Return True
        End If
      Next idx
      ' With no differing slot nothing is pending, so the flag clears once every cell is toggled
      ' back.
      Return False
    Catch
      Return False
    End Try
  End Function

  Private Sub LabelEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Dim txt As String
    Dim lbl As Label = sender
    ' Labels carry TabIndex 0 to 24, so the hint names slot col + 1, matching the label text.
    Dim col As Integer = lbl.TabIndex Mod 25

    txt = "VID range for QVLAN slot #" & col + 1

    RaiseEvent OnHelpDescriptionChange(txt)

  End Sub

  Private Sub IncludeEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Dim txt As String
    Dim c As CheckboxClr = sender
    Dim col As Integer = c.TabIndex Mod 25

    txt = "QVLAN slot #" & col + 1
    ' The hint reflects the box state at hover time, including unsent edits.
    If c.Checked Then
      txt = txt & " IS currently assigned"
    Else
      txt = txt & " is NOT currently assigned"
    End If

    RaiseEvent OnHelpDescriptionChange(txt)

  End Sub

  Private Sub CellLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
    'Clear the help hint
    RaiseEvent OnHelpDescriptionChange("")
  End Sub
End Class
