Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions
Imports valrevexObjects
Imports System.Windows.Forms
Imports System.Drawing
Imports System.ComponentModel

''' <summary>
''' Shows the 63-cell TSI table as three columns of 21 TU-12 slots. VtVal holds the server values
''' and VtNow the edited ones; a difference marks a cell as edited.
''' </summary>
<CLSCompliant(False)> _
Public Class valrevexTsiSTM1
  Inherits UserControl
  Implements DatapointCustomControl

  Public dpname As String
  Public grpindex As Short = 0
  Public dpindex As Short
  Public dparrayindex As Short = 0

  Private ClearTableIndex As Short
  Private FirstCbwLabelIndex As Integer
  Private PortYindex As Short
  Private PortZindex As Short

  Private dpIndices(2) As Short
  Private SpePortIndex As Short
  ''' <summary>
  ''' Only rows 0 to 20 are used. The first index is the column: 0 = Port X, 1 = Y, 2 = Z.
  ''' </summary>
  Private VtNow(2, 21) As Integer
  Private VtVal(2, 21) As Integer
  Private BulkConfig(2) As Integer
  Private BulkUndo(2) As Integer
  Private DisableVt(2) As Boolean
  Private DisableTable As Boolean
  Private SpePort As Object
  Private SpeNow(2) As Integer
  Private SpeVal(2) As Integer
  Private SpePortLast(12) As String
  Private BulkShown(2) As Boolean
  Private bulkcolor As Color
  Private TsiLabels As New Collection
  Private TsiLabelsVtNum As New Collection

  Private UndoIndicesCollection As New Collection
  Private UndoValuesCollection As New Collection
  Private m_IsEdited As Boolean

  Public Sub New()
    MyBase.new()

    'This call is required by the Windows Form Designer.
    InitializeComponent()

    '---Create the menu item sub menu item actions---
    Dim i As Integer
    Dim y As MenuItem
    For i = 0 To 2
      ' Handlers go on every slot item under the three TUG-3 submenus. vt_Click reads the slot
      ' from the parent and item indices.
      For Each y In EditTsi.MenuItems(i).MenuItems
        AddHandler y.Click, AddressOf vt_Click
      Next
    Next

    'Create labels that are on the left and the right of the form
    Dim TsiLabel As Integer
    For TsiLabel = 0 To 62
      Dim TsiLabels1 As New Label
      Dim TsiLabelsVT1 As New Label

      Me.Controls.Add(TsiLabels1)
      Me.Controls.Add(TsiLabelsVT1)
      TsiLabels.Add(TsiLabels1)
      TsiLabelsVtNum.Add(TsiLabelsVT1)
      TsiLabels1.Height = 12
      TsiLabelsVT1.Height = 12
      TsiLabels1.Width = 85
      TsiLabelsVT1.Width = 25
      ' A step of Height - 1 (11 px) lets the borders of adjacent labels overlap by one pixel.
      TsiLabelsVT1.Top = (TsiLabel Mod 21) * (TsiLabels1.Height - 1)
      TsiLabels1.Top = TsiLabelsVT1.Top
      ' Columns are (85 - 1) * 1.5 = 126 px apart, so they start at 0, 126 and 252.
      TsiLabelsVT1.Left = (TsiLabel \ 21) * ((TsiLabels1.Width - 1) * 1.5)
      TsiLabels1.Left = TsiLabelsVT1.Left + TsiLabelsVT1.Width
      TsiLabelsVT1.Text = TsiLabel Mod 21 + 1
      ' TabIndex 100 + position is how VtEnter, cmTsi_Popup, vt_Click and ResetVt_Click find the
      ' cell (column = n \ 21, row = n Mod 21). Changing the offset or the order breaks them.
      TsiLabels1.TabIndex = 100 + TsiLabel
      TsiLabels1.BorderStyle = BorderStyle.FixedSingle
      TsiLabels1.BackColor = Color.Gainsboro
      TsiLabels1.TextAlign = ContentAlignment.MiddleCenter
      TsiLabelsVT1.TextAlign = ContentAlignment.MiddleRight
      AddHandler TsiLabels1.MouseEnter, AddressOf VtEnter
      AddHandler TsiLabels1.MouseLeave, AddressOf VtLeave
      TsiLabels1.ContextMenu = cmTSI
      ' The bulk labels cover the slot labels of columns 1 and 2 but not their row-number labels,
      ' which DisplaySPE hides separately.
      If TsiLabel = 21 Then
        BulkY.Left = TsiLabels1.Left
      ElseIf TsiLabel = 42 Then
        BulkZ.Left = TsiLabels1.Left
      End If
    Next TsiLabel

    BulkY.Top = 0
    BulkY.Visible = False
    BulkZ.Top = 0
    BulkZ.Visible = False

  End Sub

  <System.ComponentModel.Description("The datapoint name from units.xml this control binds to"), System.ComponentModel.Category("_VistaNET")> _
Public Property valrevexDpName() As String
    Get
      Return Me.dpname
    End Get
    Set(ByVal Value As String)
      Me.dpname = Value
    End Set
  End Property

  <System.ComponentModel.DefaultValue(0), System.ComponentModel.Description("The subscription group index for this datapoint"), System.ComponentModel.Category("_VistaNET")> _
  Public Property valrevexGrpIndex() As Integer
    Get
      Return Me.grpindex
    End Get
    Set(ByVal Value As Integer)
      Me.grpindex = Value
    End Set
  End Property
  Public Sub GetValueArray(ByRef Values As System.Array)
    Values = Nothing  'No values found
  End Sub

  Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
    ArrayIndices = Nothing
  End Sub

  Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
  Public Event OnHelpDescriptionChange(ByVal helpString As String) Implements valrevexCustomControl.OnHelpDescriptionChange
  Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

  Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
    Get
      Return DatapointCustomControlTypes.STM1vcSelector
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

  Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
    Return GetConfigureCount() 'Counts how many ports have been edited
  End Function

  Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
    Get
      ' 4644, cci: new Val
      If UndoValuesCollection.Count = 0 Then Return 0

      ' This reports the size of the most recent undo entry, not the total across all entries.
      Return UndoValuesCollection.Item(UndoValuesCollection.Count).Length
    End Get
  End Property
  'Sets the array indices to be used when writing the control data to the transport array.
  Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
    Get
      Dim ArrayIndices As System.Array = Nothing          'Two dimensional array holding the datapoint and array indices
      Try
        ArrayIndices = Array.CreateInstance(Type.GetType("System.Int16"), 63, 2)
        'Resets the 63 VT numbers to their default positions
        '---- ths part never changes
        For i As Integer = 0 To 2 Step 1
          For j As Integer = 0 To 20 Step 1
            ' Datapoint indices here are one above dpIndices, the same offset SetValue removes
            ' before comparing.
            ArrayIndices(i * 21 + j, 0) = dpIndices(i) + 1
            ArrayIndices(i * 21 + j, 1) = j
          Next
        Next
      Catch e As Exception
        RaiseEvent PassError(e, Me.Name & ".DpAndArrayIndices")
      End Try

      Return ArrayIndices
    End Get
  End Property

  'Returns a byte tag that represents the datatype of the object
  Public Function ValueTag(ByVal Val As Object) As Byte
    Return 0
  End Function

  Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
    Get
      Return DatapointAccess.ReadWrite
    End Get
  End Property

  'Wants to know if the related groups have groupdata arrays
  Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
    Try
      ' ##  bug 5088 changed from Seismic to Service
      Dim unit As Service.Data.IUnit
      Dim group As Service.Data.IGroup
      Dim IsLocal As Boolean      'indicates whether it's a local server or client connection
      unit = DirectCast(Obj, IUnit)
      ' grpindex is one-based.
      group = unit.Groups(grpindex - 1)
      ' dpindex is kept one-based. dpIndices(0) takes it back to the zero-based group position
      ' used for Y and Z.
      dpindex = group.DatapointIndexByName(dpname) + 1
      IsLocal = unit.IsLocal                          'and whether this is a client or a local server
      ClearTableIndex = group.DatapointIndexByName("ClrTsiCfg")
      PortYindex = group.DatapointIndexByName("TsiY")
      PortZindex = group.DatapointIndexByName("TsiZ")
      SpePortIndex = group.DatapointIndexByName("TugCfg")
      dpIndices(0) = dpindex - 1
      dpIndices(1) = PortYindex
      dpIndices(2) = PortZindex
      Array.Clear(DisableVt, 0, DisableVt.Length)
      DisableTable = False
      m_IsEdited = False
      If Not Data Is Nothing Then
        RefreshFromArray(Data)
      End If   'Load the value if data is present
    Catch exc As Exception
      ' A failed Init disables the control, and RefreshFromArray then ignores all data.
      Me.Enabled = False
      RaiseEvent PassError(exc, Me.Name & ".Init")
    End Try
  End Sub

  Private Sub Cancel() Implements DatapointCustomControl.Cancel
    If m_IsEdited Then
      m_IsEdited = False
      Array.Clear(DisableVt, 0, DisableVt.Length)
      DisableTable = False
      'Update VtNow to VtVal
      For i As Integer = 0 To 2
        For j As Integer = 0 To 20
          VtNow(i, j) = VtVal(i, j)
        Next
      Next
      For i As Integer = 0 To 1
        SpeNow(i) = SpeVal(i)
      Next
      Redraw()

    End If
  End Sub

  'Performs all of the required configure actions
  Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
    ConfigValues = Nothing
    ConfigIndices = Nothing
    If Not m_IsEdited Then Exit Sub
    Dim ConfigureCnt As Short = GetConfigureCount()   'Counts how many ports are being resigned
    Dim UndoCnt As Short = GetUndoCount()            'Counts how many ports have to be reversed

    ' This is sized by the same VtNow/VtVal comparison as the loop below, so the loop fills every
    ' row exactly.
    ConfigIndices = Array.CreateInstance(Type.GetType("System.Int16"), ConfigureCnt, 2)
    ConfigValues = Array.CreateInstance(Type.GetType("System.Object"), ConfigureCnt)

    Dim UndoIndices As System.Array = Array.CreateInstance(Type.GetType("System.Int16"), UndoCnt, 2)
    Dim UndoVals As Object = Array.CreateInstance(Type.GetType("System.Object"), UndoCnt)
    Dim vtSpeCounter As Integer = 0
    Dim i As Integer
    Dim j As Integer
    'if table is cleared do this
    If DisableTable = True Then
      ConfigIndices(vtSpeCounter, 0) = ClearTableIndex    'sets the clear table index
      ConfigIndices(vtSpeCounter, 1) = 0                   'sets the clear table index
      ConfigValues(vtSpeCounter) = True
      vtSpeCounter = vtSpeCounter + 1
    Else
      For i = 0 To 2
        For j = 0 To 20
          If VtNow(i, j) <> VtVal(i, j) Then
            ConfigIndices(vtSpeCounter, 0) = dpIndices(i) 'sets the dp index
            ConfigIndices(vtSpeCounter, 1) = j            'sets the array index
            ConfigValues(vtSpeCounter) = VtNow(i, j)
            vtSpeCounter = vtSpeCounter + 1
          End If
        Next j
      Next i
    End If

    'create undo tsi configure
    vtSpeCounter = 0
    ' Undo entries hold the server values (VtVal) for every changed cell, including after a table
    ' clear.
    For i = 0 To 2
      For j = 0 To 20
        If VtVal(i, j) <> VtNow(i, j) Then
          UndoIndices(vtSpeCounter, 0) = dpIndices(i)   'sets the dp index
          UndoIndices(vtSpeCounter, 1) = j              'sets the array index
          UndoVals(vtSpeCounter) = VtVal(i, j)
          vtSpeCounter = vtSpeCounter + 1
        End If
      Next j
    Next i

    ' Undo data is pushed as a stack. Undo and UndoCount read the last item, since VB Collections
    ' are 1-based.
    UndoValuesCollection.Add(UndoVals)
    'UndoIndices to keep track of the dp numbers.
    UndoIndicesCollection.Add(UndoIndices)

  End Sub

  'changed: cci: itm case 1505
  ' should count both CCI and App
  'Determines how many configure elements there are (to be sent to the server)
  Private Function GetConfigureCount() As Short
    Try
      If Not m_IsEdited Then Return 0
      If DisableTable Then Return 1
      Dim no_of_items As Short = 0
      For i As Integer = 0 To 2
        For j As Integer = 0 To 20
          If VtNow(i, j) <> VtVal(i, j) Then
            no_of_items = no_of_items + 1
          End If
        Next j
      Next i
      Return no_of_items
    Catch
    End Try

    Return 0
  End Function

  Private Function GetUndoCount() As Short
    Try
      If Not m_IsEdited Then Return 0

      Dim num_edits As Short = 0
      For i As Integer = 0 To 2
        For j As Integer = 0 To 20
          If VtVal(i, j) <> VtNow(i, j) Then
            num_edits = num_edits + 1
          End If
        Next j
      Next i
      Return num_edits
    Catch
    End Try

    Return 0
  End Function

  Private Sub ConfigureDone(ByVal rslt As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
    If Not m_IsEdited Then Exit Sub

    Select Case rslt

      'updates and reassigns
      Case ConfigureResult.Success
        '## Cci: updates now handled by configure because
        'the undo is recorded where the edit is created
        m_IsEdited = False
        'Update DisableVt to false
        Array.Clear(DisableVt, 0, DisableVt.Length)
        DisableTable = False

        ' ##  cci. Remove latest undo
      Case ConfigureResult.Failed
        If UndoValuesCollection.Count > 0 Then
          UndoValuesCollection.Remove(UndoValuesCollection.Count)
        End If
        If UndoIndicesCollection.Count > 0 Then
          UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
        End If

    End Select
  End Sub

  'Undos the current edit
  Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
    Values = Nothing
    ArrayIndices = Nothing
    'Undo only if there are undo buffer
    ' ##  bug 4644: undo removes only after successful undo
    ' ##  if PLC is not OK then second call to back will return the same
    If UndoValuesCollection.Count > 0 Then
      ' Values and indices are popped together so the two collections stay paired.
      Values = UndoValuesCollection.Item(UndoValuesCollection.Count)
      UndoValuesCollection.Remove(UndoValuesCollection.Count)

      ArrayIndices = UndoIndicesCollection.Item(UndoIndicesCollection.Count)
      UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
      m_IsEdited = False
    End If
  End Sub

  Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
    If Me.Enabled = False Then Exit Sub
    ' Server data is ignored while edited so that pending edits in VtNow are not overwritten.
    If m_IsEdited = True Then Exit Sub
    If GroupData Is Nothing Then Exit Sub
    Try
      Dim VtArray As Object = GroupData(dpindex - 1)       'loads the TSI datapoint array
      Dim PortY As Object = GroupData(PortYindex)   'loads the Bulk2 datapoint
      Dim PortZ As Object = GroupData(PortZindex)   'loads the Bulk3 datapoint
      For i As Integer = 0 To 20
        VtVal(0, i) = VtArray(i)    'loads all of the Vt data to Vtval array (TSI array)
        VtNow(0, i) = VtVal(0, i)
        VtVal(1, i) = PortY(i)      'loads all of the portY data to Vtval array
        VtNow(1, i) = VtVal(1, i)
        VtVal(2, i) = PortZ(i)      'loads all of the portZ data to Vtval array
        VtNow(2, i) = VtVal(2, i)
      Next
      Dim PortSpe As Object = GroupData(SpePortIndex)
      For i As Integer = 1 To 2
        ' SpeVal and SpeNow use indices 1 and 2 for TUGport Y and Z. Element 0 of the TugCfg array
        ' maps to index 1.
        SpeVal(i) = PortSpe(i - 1)
        SpeNow(i) = SpeVal(i)
      Next i

    Catch e As Exception
      RaiseEvent PassError(e, "STM1.UpdateDataArrays")
    End Try
    Redraw()
  End Sub


  'Sets value from the server
    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)

        Dim TsiNumVal As Integer = -1     '-1 means don't find the TSI (used as a trigger)
        Try
            If DatapointIndex - 1 = dpIndices(0) Then 'finds the DP number
                TsiNumVal = 0
            ElseIf DatapointIndex - 1 = dpIndices(1) Then   'finds the DP number for Bulk Y
                TsiNumVal = 1
            ElseIf DatapointIndex - 1 = dpIndices(2) Then   'finds the DP number for Bulk Z
                TsiNumVal = 2
            End If
            If TsiNumVal >= 0 Then
                ' An unchanged value raises no event, so values echoed back after Configure do not
                ' mark the control as edited.
                If VtNow(TsiNumVal, ArrayIndex) <> Value Then
                    m_IsEdited = True
                    VtNow(TsiNumVal, ArrayIndex) = Value
                    ' ##  bug 5088
                    'RefreshFromArray optimizes by not redrawing when controlToConfigure is set
                    ' therefore need to redraw if user changes spot on both side control
                    Redraw()
                    RaiseEvent OnValueChange()
                End If 'only if VT value changes from the Configure NO triggers will go off
            End If
        Catch e As Exception
            RaiseEvent PassError(e, Me.Name & ".SetValue")
        End Try
    End Sub

    Public Sub Reset()
        For i As Integer = 0 To 20
            For j As Integer = 0 To 2
                VtVal(j, i) = i * 3 + j
                VtNow(j, i) = i * 3 + j
            Next
        Next i
        For k As Integer = 1 To 2
            ' 31 has bit &H40 clear, so Redraw shows both TUG ports as TU-12 columns.
            SpeVal(k) = 31
            SpeNow(k) = 31
        Next k
    End Sub

    Public Sub ResetData()
        For i As Integer = 0 To 20
            For j As Integer = 0 To 2
                VtVal(j, i) = i * 3 + j
            Next
        Next i
        For k As Integer = 1 To 2
            SpeVal(k) = 31
        Next k
    End Sub

  'Performs all of the required redraw actions
  Private Sub Redraw()
    Try
      Dim numOfRows As Integer = 21
      ' Column 0 is always drawn because it has no bulk label.
      UpdatePortsColumn(1, 21, numOfRows)
      For spelupe As Integer = 1 To 2
        ' With bit &H40 set, the column shows the bulk TU-3 label and its slot labels are not
        ' redrawn.
        Dim showSpe As Boolean = (SpeNow(spelupe) And &H40) = &H40
        DisplaySPE(spelupe, showSpe, numOfRows)
        If showSpe = False Then
          Select Case spelupe
            Case 1
              UpdatePortsColumn(22, 42, numOfRows)
            Case 2
              UpdatePortsColumn(43, 63, numOfRows)
          End Select
        End If
      Next
    Catch e As Exception
      RaiseEvent PassError(e, Me.Name & ".Redraw")
    End Try
  End Sub

  Private Sub DisplayVT(ByVal myLabel As Label, ByVal TsiData As Integer, ByVal spe As Integer, ByVal vt As Integer)
    Dim row As Integer
    Dim wasBad As Boolean = False
    Dim isSwapped As Boolean = False
    Dim vtmsg As String = ""
    Try
      ' Slot values encode tug + row * 3. TsiData 7 gives VtPos 1 and VtNum 2, and the label shows
      ' 8.
      Dim VtNum As Integer = TsiData \ 3
      Dim VtPos As Integer = TsiData Mod 3
      ' Edited cells show Wheat. Otherwise the shade tells which TUG-3 the shown slot belongs to.
      If VtNow(spe, vt) <> VtVal(spe, vt) Then
        myLabel.BackColor = Color.Wheat
      Else
        Select Case VtPos
          Case 1
            myLabel.BackColor = Color.Silver
          Case 2
            myLabel.BackColor = Color.DarkGray
          Case Else
            myLabel.BackColor = Color.Gainsboro
        End Select
      End If

      vtmsg = CStr(TsiData + 1)
      ' Values above 62 lie outside the 63 slots and get a "?" mark.
      If TsiData > 62 Then vtmsg = vtmsg & "?"

      If spe > 2 Then spe = 2 ' translate spe to bulk tug
      row = vt * 3 + spe

      ' A swap is consistent only if the cell whose default is TsiData points back at this cell's
      ' default. For cell (0,4) showing 7 that is VtNow(1,2) = 12; otherwise " ?" is appended.
      If VtNow(VtPos, VtNum) <> row Then wasBad = True
      ' A far end on a TUG-3 with bit &H40 set takes the " *" mark instead of " ?".
      If (SpeNow(VtPos) And &H40) = &H40 Then isSwapped = True

      If isSwapped Then
        vtmsg = vtmsg & " *"
      ElseIf wasBad Then
        vtmsg = vtmsg & " ?"
      End If
      myLabel.Text = vtmsg
    Catch e As Exception
      RaiseEvent PassError(e, "STM1.displayVt")
    End Try
  End Sub

  Private Sub UpdatePortsColumn(ByVal startRange As Integer, ByVal endRange As Integer, ByVal numOfRows As Integer)
    Dim upcols As Integer
    Dim tsiL As Label
    Dim spe As Integer
    Dim vt As Integer
    For upcols = startRange To endRange
      Application.DoEvents()
      ' Collection items are 1-based, so upcols 1 to 63 maps to cell position upcols - 1.
      tsiL = CType(TsiLabels(upcols), Label)
      spe = (upcols - 1) \ numOfRows
      vt = (upcols - 1) Mod numOfRows
      DisplayVT(tsiL, VtNow(spe, vt), spe, vt)
    Next
  End Sub

  Private Sub DisplaySPE(ByVal lupe As Integer, ByVal showSpe As Boolean, ByVal numOfRows As Integer)
    Dim newLabel As Label
    Dim labelsArr(1) As Label
    labelsArr(0) = Me.BulkY
    labelsArr(1) = Me.BulkZ

    ' BulkY and BulkZ were added to Controls before the slot labels, so they sit in front of them
    ' in z-order when visible.
    labelsArr(lupe - 1).Visible = showSpe
    labelsArr(lupe - 1).Tag = SpeNow(lupe)
    ' TsiLabelsVtNum is a 1-based Collection. lupe 1 covers items 22 to 42, the row numbers of
    ' column 1.
    Dim vtnumStartToHide As Integer = numOfRows * lupe + 1
    Dim vtnumHide As Integer
    For vtnumHide = vtnumStartToHide To vtnumStartToHide + (numOfRows - 1)
      newLabel = CType(TsiLabelsVtNum(vtnumHide), Label)
      newLabel.Visible = Not (showSpe)
    Next
  End Sub

  Private Sub VtEnter(ByVal sender As Object, ByVal e As EventArgs)
    Const ARev As Integer = 100
    Dim Vnum As Integer
    Dim Tnum As Integer
    Dim curVt As String = ""

    Try
      Dim name As String = sender.text
      ' Hidden labels have empty text. Leaving the Try here still raises the help event, with an
      ' empty string.
      If name = "" Then Exit Try        'exit if hidden label
      Dim nameArr(1) As String
      ' Only one colour is saved, so VtLeave restores it correctly only when each enter is
      ' followed by its own leave.
      bulkcolor = sender.backcolor
      sender.BackColor = Color.Yellow

      Vnum = sender.TabIndex - ARev

      Tnum = Vnum Mod 21 + 1
      Vnum = Vnum \ 21

      If Vnum = 0 Then
        curVt = "Port X, TU#"
      Else
        ' Chr(88 + column) gives X, Y or Z.
        curVt = "TUGport-" & Chr(Vnum + 88) & ", TU#"
      End If
      curVt = curVt & Tnum
      ' The "?" and "*" suffixes tested here come from DisplayVT. Any other text must be a plain
      ' number for the CInt below.
      If name.EndsWith("?") Then
        curVt = curVt & "  ERROR: The far-end connection is incorrect." & vbCrLf & "Please redo this Time Slot Interchange"
      ElseIf name.EndsWith("*") Then
        curVt = curVt & "  ERROR: The connection " & curVt & " is swapped with a TUG-3 that is not in TU-12 mode." & _
               "Please reset this connection or change the TUGport to a TU-12 mode."
      Else

        Dim swappedNum As Integer = CInt(name)
        ' swappedVt holds the TUG-3 number and swappedTug the TU number. Name "8" gives TUG-3#2
        ' and TU#3, which matches the "Timeslot 8" menu entry.
        Dim swappedVt As Integer = (swappedNum - 1) Mod 3 + 1
        Dim swappedTug As Integer = (swappedNum - 1) \ 3 + 1
        curVt = curVt & " is swapped with STM-1 timeslot " & name & " which corresponds to VC-4#1, TUG-3#" & swappedVt & ", TU#" & swappedTug

      End If

      curVt = curVt & vbCrLf & "Use Right-Click to edit"
    Catch exc As Exception
      RaiseEvent PassError(exc, "STM1.VtEnter")
    End Try
    RaiseEvent OnHelpDescriptionChange(curVt)
  End Sub

  Private Sub VtLeave(ByVal sender As Object, ByVal e As EventArgs)
    sender.backcolor = bulkcolor
    RaiseEvent OnHelpDescriptionChange("")
  End Sub

  Private Sub BulkEnter(ByVal sender As Object, ByVal e As EventArgs) Handles BulkZ.MouseEnter, BulkY.MouseEnter
    Dim BlkNum As Integer
    Dim Reply As String = ""
    BlkNum = sender.TabIndex
    Try
      ' This uses the designer TabIndex: BulkY 0 gives 'Y' and BulkZ 1 gives 'Z'.
      Reply = "TUGport-" & Chr(BlkNum + 89) & " is set to carry bulk TU-3 traffic"
    Catch exc As Exception
      RaiseEvent PassError(exc, "STM1.BulkEnter")
    End Try
    RaiseEvent OnHelpDescriptionChange(Reply)
  End Sub

  Private Sub BulkLeave(ByVal sender As Object, ByVal e As EventArgs) Handles BulkZ.MouseLeave, BulkY.MouseLeave
    RaiseEvent OnHelpDescriptionChange("")
  End Sub

  Private Sub cmTsi_Popup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmTSI.Popup
    Try
      Dim SpeText As String
      Dim PortText As String
      Dim TsiNumber As String
      Dim TsiNum As Integer
      Dim tuNum As Integer
      Dim myMenu As System.Windows.Forms.ContextMenu
      myMenu = sender
      ' SourceControl is the slot label that opened the shared menu.
      TsiNum = myMenu.SourceControl.TabIndex - 100
      tuNum = TsiNum \ 21
      Dim vtnum As Integer = (TsiNum Mod 21) + 1
      TsiNumber = Chr(88 + tuNum)
      If tuNum = 0 Then
        PortText = "Port-"
      Else
        PortText = "SPEport-"
      End If

      SpeText = "Swap with " & TsiNumber & "," & vtnum
      Dim index As Integer = myMenu.MenuItems.IndexOf(ResetVt)
      myMenu.MenuItems.Item(index).Text = "Reset " & TsiNumber & "," & vtnum
      index = myMenu.MenuItems.IndexOf(EditTsi)
      myMenu.MenuItems.Item(index).Text = SpeText
      ' Swaps into TUG-3#2 or #3 are disabled while that port carries bulk TU-3 (bit 64).
      myMenu.MenuItems.Item(index).MenuItems.Item(1).Enabled = Not ((SpeNow(1) And 64) = 64)
      myMenu.MenuItems.Item(index).MenuItems.Item(2).Enabled = Not ((SpeNow(2) And 64) = 64)

      ' This covers all four top items, separator included. After Reset All nothing can be edited
      ' until Cancel or a successful configure.
      For i As Integer = 0 To 3
        myMenu.MenuItems.Item(i).Enabled = Not (DisableTable)
      Next i

    Catch exc As Exception
      RaiseEvent PassError(exc, Me.Name & ".cmPortPopup")
    End Try
  End Sub

  Private Sub vt_Click(ByVal sender As Object, ByVal e As EventArgs)
    Dim vtNumBefore As Integer
    Dim vtNumAfter As Integer
    Dim reversevt As Integer
    Dim i As Integer
    Dim ii As Integer
    Dim myMenuItem As MenuItem
    Dim myMenu As MenuItem
    Dim myMenuSource As ContextMenu
    Try

      myMenuItem = sender
      myMenu = myMenuItem.Parent
      myMenuSource = myMenu.GetContextMenu
      Dim SourceIndex As Integer = myMenuSource.SourceControl.TabIndex - 100
      Dim tugNum As Integer = SourceIndex \ 21
      Dim vtNum As Integer = SourceIndex Mod 21
      ' The parent menu index is the TUG-3 (0 to 2) and the item index is the row, so the chosen
      ' slot value is tug + row * 3. "Timeslot 8" under TUG-3#2 gives 1 + 2 * 3 = 7, shown as 8.
      vtNumAfter = myMenu.Index + (myMenuItem.Index * 3)    'vtNumAfter is the one selected from contextmenu
      ' ##  Bug 4135 fix   handled similar to non local server
      VtNow(tugNum, vtNum) = vtNumAfter
      reversevt = tugNum + (vtNum * 3)      'reversevt is the one shown before the change
      ' Any other cell still holding the source's default value goes back to its own default
      ' before the chosen cell takes that value. Doing this after the next assignment would undo
      ' the swap.
      For i = 0 To 2
        For ii = 0 To 20
          If VtNow(i, ii) = reversevt Then
            If tugNum <> i Or vtNum <> ii Then
              VtNow(i, ii) = i + (ii * 3)
            End If
          End If
        Next
      Next
      'this should move to the second VcSelector
      VtNow(myMenu.Index, myMenuItem.Index) = reversevt
      Redraw()      'This minimizes the overall time by not needing to stop the timer
      'Determines whether there were any new edits on the TSI table after Resetting the Vt
      m_IsEdited = checkForPortConfig(tugNum)

      If m_IsEdited Then  'If there is a configuration difference
        RaiseEvent OnValueChange()
      End If

    Catch exc As Exception
      RaiseEvent PassError(exc, Me.Name & ".Vt_Click")
    End Try
  End Sub

  Private Sub ResetVt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ResetVt.Click
    Dim vtnum As Integer
    Dim i As Integer
    Dim ii As Integer
    Dim myMenuItem As MenuItem
    Dim myMenuSource As ContextMenu
    Try
      myMenuItem = sender
      myMenuSource = myMenuItem.GetContextMenu
      Dim TsiNum As Integer = myMenuSource.SourceControl.TabIndex - 100
      Dim tugNum As Integer = TsiNum \ 21
      Dim tugVtNum As Integer = TsiNum Mod 21
      ' A cell's default value is row * 3 + tug. TUG 2 row 5 gives 17, shown as 18.
      vtnum = tugVtNum * 3 + tugNum
      VtNow(tugNum, tugVtNum) = vtnum
      For i = 0 To 2
        For ii = 0 To 20
          ' Other cells holding that value are reset to their own defaults, so no two cells point
          ' at the same slot.
          If VtNow(i, ii) = vtnum Then

            If tugNum <> i Or tugVtNum <> ii Then
              VtNow(i, ii) = ii * 3 + i
            End If
          End If
        Next
      Next

      Redraw()
      'Only used when resetting on local server
      m_IsEdited = checkForPortConfig(tugNum)

      If m_IsEdited Then  'If there is a configuration difference
        RaiseEvent OnValueChange()
      End If

    Catch exc As Exception
      RaiseEvent PassError(exc, Me.Name & ".Vt_Clear")
    End Try
  End Sub

  Private Sub ClearTable_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles ClearTable.Click
    'Trigger holds
    ' ##  Bug 4135 fix
    ' resets tsi to default (no cross-overs)
    For i As Integer = 0 To 2
      For ii As Integer = 0 To 20
        VtNow(i, ii) = ii * 3 + i
      Next
    Next

    Redraw()
    ' This makes Configure send the single clear command, and it disables the menu.
    DisableTable = True
    m_IsEdited = True

    If m_IsEdited Then  'If there is a configuration difference
      RaiseEvent OnValueChange()
    End If
  End Sub

  'Checks if there has been an edit
    Private Function checkForPortConfig(ByVal Port As Integer) As Boolean
        For i As Integer = 0 To 20
            If VtNow(Port, i) <> VtVal(Port, i) Then
                Return True
            End If
        Next

        ' Once any column differs, the control stays edited, even if this column now matches the
        ' server.
        If m_IsEdited = True Then
            Return True
        End If
        Return False
    End Function

End Class
