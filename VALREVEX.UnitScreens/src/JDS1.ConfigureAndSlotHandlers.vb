' Runs the JDS1 unit screen: loading a unit, reordering configure and undo changes, and keeping
' the three section columns (S, R, Q) consistent. Setting Unit resets the per-load state, then
' calls the tab-change handler so the visible tab is rebuilt from the new unit. m_AssignedSlots
' holds one flag per section, indexed 0 for S, 1 for R and 2 for Q; OnSlotAssignedAlert updates it
' and RefreshDS1Tab reads it. Slot, status and receive handlers call one another directly with
' Nothing arguments, so one change re-applies every dependent enable state.
Option Strict On
Option Explicit On

Imports VALREVEX.Controls
Imports VALREVEX.Internals
Imports VALREVEX.Service.Extensions

Partial Public Class JDS1
  Inherits UnitBaseControl
#Region "State Properties"

  <System.CLSCompliant(False)>
  Protected Overloads Overrides Property Unit As Service.Data.IUnit
    Get
      Return MyBase.Unit
    End Get
    Set(value As Service.Data.IUnit)
      ' Every reset runs before MyBase.Unit is assigned, so slot flags, the group index and radio
      ' selections from the previous unit are never shown with the new one. The tab control stays
      ' hidden throughout, and the Finally block reveals it only when a unit was actually set.
      Try
        MainTabControl.Visible = False
        lblUnitName.Text = "Unit loading..."
        If m_AssignedSlots IsNot Nothing Then Array.Clear(m_AssignedSlots, 0, m_AssignedSlots.Length)
        jvtDataTable.valrevexGrpIndex = 0
        For i As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
          VTSlotRadioButtons(i).Checked = False
        Next
        MyBase.Unit = value
        ' A Nothing unit leaves here with the tab control hidden; the Finally block still runs and
        ' keeps it hidden.
        If value Is Nothing Then Exit Property
        ' Refreshes whichever tab is already selected, because no SelectedIndexChanged event fires
        ' when the tab itself has not changed.
        MainTabControl_SelectedIndexChanged(Nothing, Nothing)
      Catch ex As Exception
        TransferError(ex, "Unit set")
      Finally
        MainTabControl.Visible = (value IsNot Nothing)
      End Try
    End Set
  End Property

#End Region

  ''' <summary>
  ''' The base class fills the two arrays first; SortConfig then reorders the same array objects in
  ''' place before the caller uses them.
  ''' </summary>
  Protected Overrides Sub Configure(BothSides As Boolean, ByRef IndicesArray As Array, ByRef ValuesArray As Array)
    Try
      MyBase.Configure(BothSides, IndicesArray, ValuesArray)
      SortConfig(IndicesArray, ValuesArray)
    Catch ex As Exception
      TransferError(ex, Name & ".Configure")
    End Try
  End Sub

  ''' <summary>
  ''' Undo gets the same reordering as Configure, so both paths hand back rows in the same order.
  ''' </summary>
  Protected Overrides Sub Undo(ByRef IndicesArray As Array, ByRef ValuesArray As Array)
    Try
      MyBase.Undo(IndicesArray, ValuesArray)
      SortConfig(IndicesArray, ValuesArray)
    Catch ex As Exception
      TransferError(ex, Name & ".Undo")
    End Try
  End Sub

  Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
    Try
      ' VB gives And higher precedence than OrElse, so this reads (not local And Rack edited)
      ' OrElse Shelf edited OrElse Slot edited. A Shelf or Slot edit prompts even on a local unit.
      If UnitIsLocal = False And Rack.IsEdited OrElse Shelf.IsEdited OrElse Slot.IsEdited Then
        Dim msg As String = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
        msg &= "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
        msg &= "You will not be able to Undo last changes. Proceed?"
        If MsgBox(msg, MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
          UpdatePhysLocation = True
        Else
          Cancel = True
          UpdatePhysLocation = False
        End If
      End If
    Catch
      ' If anything throws, both flags are cleared, so configuration goes ahead with no
      ' physical-location update.
      Cancel = False
      UpdatePhysLocation = False
    End Try
  End Sub

  ''' <summary>
  ''' Moves every row whose third index column equals the JvtSlot datapoint index to the end,
  ''' keeping rows paired with their values. Trace [A(jvt,"3"), B(other), C(jvt,"-")]: the first
  ''' pass swaps A to the end, giving [C,B,A]. The second pass swaps C in front of A, giving
  ''' [B,C,A]. Other rows come first, then JvtSlot rows set to "-", then JvtSlot rows with a value.
  ''' Array is a reference type, so the in-place swaps reach the caller's arrays without ByRef.
  ''' </summary>
  Private Sub SortConfig(IndicesArray As Array, ValuesArray As Array)
    Try
      If IndicesArray Is Nothing OrElse ValuesArray Is Nothing Then Exit Sub
      Dim jvtIndex As Integer = Unit.DatapointIndexByName(0, "JvtSlot")
      Dim iLast As Integer = IndicesArray.GetUpperBound(0)
      ' A VB For evaluates its limit once, so decrementing iLast marks the tail already filled
      ' but does not shorten this loop, so the loop leaves once it passes iLast.
      For i As Integer = IndicesArray.GetLowerBound(0) To iLast
        If i > iLast Then Exit For
        If CInt(IndicesArray.GetValue(i, 2)) = jvtIndex AndAlso ValuesArray.GetValue(i).ToString <> "-" Then
          SwapValues(i, iLast, IndicesArray, ValuesArray)
          iLast -= 1
          ' Steps i back so the row just swapped in from the tail is tested on the next pass
          ' instead of being skipped.
          i -= 1
        End If
      Next
      ' iLast now stops before the JvtSlot rows already placed, so "-" rows are packed just in
      ' front of them.
      For i As Integer = IndicesArray.GetLowerBound(0) To iLast
        If i > iLast Then Exit For
        If CInt(IndicesArray.GetValue(i, 2)) = jvtIndex AndAlso ValuesArray.GetValue(i).ToString = "-" Then
          SwapValues(i, iLast, IndicesArray, ValuesArray)
          iLast -= 1
          i -= 1
        End If
      Next
    Catch ex As Exception
      TransferError(ex, Name & ".SortConfig")
    End Try
  End Sub

  ''' <summary>
  ''' IndicesArray is two-dimensional with four columns per row, and ValuesArray is indexed by the
  ''' same row. All five cells move together so each index row stays matched to its value.
  ''' </summary>
  Private Sub SwapValues(i As Integer, j As Integer, ByRef IndicesArray As Array, ByRef ValuesArray As Array)
    Dim temp As Object
    temp = IndicesArray.GetValue(j, 0)
    IndicesArray.SetValue(IndicesArray.GetValue(i, 0), j, 0)
    IndicesArray.SetValue(temp, i, 0)
    temp = IndicesArray.GetValue(j, 1)
    IndicesArray.SetValue(IndicesArray.GetValue(i, 1), j, 1)
    IndicesArray.SetValue(temp, i, 1)
    temp = IndicesArray.GetValue(j, 2)
    IndicesArray.SetValue(IndicesArray.GetValue(i, 2), j, 2)
    IndicesArray.SetValue(temp, i, 2)
    temp = IndicesArray.GetValue(j, 3)
    IndicesArray.SetValue(IndicesArray.GetValue(i, 3), j, 3)
    IndicesArray.SetValue(temp, i, 3)
    temp = ValuesArray.GetValue(j)
    ValuesArray.SetValue(ValuesArray.GetValue(i), j)
    ValuesArray.SetValue(temp, i)
  End Sub

#Region "Tab handlers"
  ''' <summary>
  ''' Calls with Nothing arguments are expected, both from the Unit setter and from here into other
  ''' handlers, so no handler in this path reads sender or e except Rcv_TextChanged.
  ''' </summary>
  Private Sub MainTabControl_SelectedIndexChanged(sender As Object, e As System.EventArgs)
    Try
      Dim iIndex As Integer = MainTabControl.SelectedIndex
      Cursor = Cursors.WaitCursor
      Dim tp As TabPage = MainTabControl.TabPages(iIndex)
      ' The page is hidden while its controls are refreshed and shown again afterwards, so the
      ' many individual updates are not painted one by one.
      tp.Visible = False
      SelectedCollectionIndex = iIndex
      Select Case iIndex
        Case 2
          RefreshJvtDataSlots()
        Case 1
          For i As Integer = 0 To 2
            RefreshDS1Tab(i)
          Next
        Case 0
          ' Errors from rebuilding the slot lists are dropped, so the colour and status refresh
          ' below still runs.
          Try
            SlotS_DropDown(Nothing, Nothing)
            SlotR_DropDown(Nothing, Nothing)
            SlotQ_DropDown(Nothing, Nothing)
          Catch
          End Try
          Rcv_TextChanged(RcvS, Nothing)
          Rcv_TextChanged(RcvR, Nothing)
          Rcv_TextChanged(RcvQ, Nothing)
          StatusS_TextChanged(Nothing, Nothing)
          StatusR_TextChanged(Nothing, Nothing)
          StatusQ_TextChanged(Nothing, Nothing)
      End Select
      tp.Visible = True
      Cursor = Cursors.Default
    Catch ex As Exception
      TransferError(ex, "MainTab Changed")
    End Try
  End Sub

''' <summary>
''' Acts only when the assigned state really changes, and redraws only the tab that shows it. For
''' example, Index 1 turning True while tab 1 is open re-enables only the R column.
''' </summary>
Public Sub OnSlotAssignedAlert(sender As valrevexAlert, Value As Object, Index As Integer)
    Try
    Dim Assigned As Boolean = CBool(Value)
    If m_AssignedSlots(Index) <> Assigned Then
      m_AssignedSlots(Index) = Assigned
      Select Case MainTabControl.SelectedIndex
        Case 2
          RefreshJvtDataSlots()
        Case 1
          RefreshDS1Tab(Index)
        Case Else
          'nothing to do
      End Select
    End If
  Catch ex As Exception
    TransferError(ex, Name & ".OnSlotAssignedAlert")
  End Try
End Sub

#End Region

#Region "Section (DS1) tab"
  Private Sub Rcv_TextChanged(ByVal sender As Object, e As System.EventArgs) Handles RcvS.TextChanged, RcvR.TextChanged, RcvQ.TextChanged
    Try
      Dim r As valrevexLabel = DirectCast(sender, valrevexLabel)
      ' When the label is disabled or empty, its background keeps its current colour.
      If Not r.valrevexDisableText AndAlso r.Text <> "" Then
        If r.Text <> "-" Then
          r.BackColor = Color.LightSkyBlue
        Else
          r.BackColor = SystemColors.Control
        End If
      End If
    Catch ex As Exception
      TransferError(ex, Name & ".Rcv_TextChanged")
    End Try
  End Sub

  ''' <summary>
  ''' ValueTag turns the shown status text into a number. Below 4 disables local BER and count, and
  ''' exactly 8 disables the far-end ones. For example, 2 disables only local, 5 enables both, and 8
  ''' disables only far-end.
  ''' </summary>
  Private Sub StatusS_TextChanged(sender As Object, e As System.EventArgs) Handles StatusS.TextChanged
    Try
      ' A disabled status (slot "-") skips this, leaving the BER and count fields as SlotS_Changed
      ' set them.
      If Not StatusS.valrevexDisableText AndAlso StatusS.Text <> "" Then
        Dim Status As Integer = StatusS.ValueTag(StatusS.Text)
        Dim flag As Boolean = (Status < 4)
        LocBerS.valrevexDisableText = flag
        LocCntS.valrevexDisableText = flag
        flag = (Status = 8)
        FarBerS.valrevexDisableText = flag
        FarCntS.valrevexDisableText = flag
      End If
    Catch ex As Exception
      TransferError(ex, Name & ".StatusS_TextChanged")
    End Try
  End Sub

  ''' <summary>
  ''' Same gating as StatusS_TextChanged, applied to the R fields.
  ''' </summary>
  Private Sub StatusR_TextChanged(sender As Object, e As System.EventArgs) Handles StatusR.TextChanged
    Try
      If Not StatusR.valrevexDisableText AndAlso StatusR.Text <> "" Then
        Dim Status As Integer = StatusR.ValueTag(StatusR.Text)
        Dim flag As Boolean = (Status < 4)
        LocBerR.valrevexDisableText = flag
        LocCntR.valrevexDisableText = flag
        flag = (Status = 8)
        FarBerR.valrevexDisableText = flag
        FarCntR.valrevexDisableText = flag
      End If
    Catch ex As Exception
      TransferError(ex, Name & ".StatusR_TextChanged")
    End Try
  End Sub

  ''' <summary>
  ''' Same gating as StatusS_TextChanged, applied to the Q fields.
  ''' </summary>
  Private Sub StatusQ_TextChanged(sender As Object, e As System.EventArgs) Handles StatusQ.TextChanged
    Try
      If Not StatusQ.valrevexDisableText AndAlso StatusQ.Text <> "" Then
        Dim Status As Integer = StatusQ.ValueTag(StatusQ.Text)
        Dim flag As Boolean = (Status < 4)
        LocBerQ.valrevexDisableText = flag
        LocCntQ.valrevexDisableText = flag
        flag = (Status = 8)
        FarBerQ.valrevexDisableText = flag
        FarCntQ.valrevexDisableText = flag
      End If
    Catch ex As Exception
      TransferError(ex, Name & ".StatusQ_TextChanged")
    End Try
  End Sub

  ''' <summary>
  ''' Rebuilds the list from ValidSlotsArray so that S can never pick a slot already held by R or Q.
  ''' The order of the Case branches matters: "-" is kept even when another section shows "-", and
  ''' S's own current slot is kept before the others are tested. With S="3", R="5" and Q="-", the
  ''' list holds every valid slot except "5".
  ''' </summary>
  Private Sub SlotS_DropDown(ByVal sender As Object, e As System.EventArgs) Handles SlotS.DropDown
    Dim sSlot As String
    Try
      ' With empty text the old items are left in place rather than rebuilt.
      If SlotS Is Nothing OrElse SlotS.Text = "" OrElse ValidSlotsArray Is Nothing Then Exit Sub
      If SlotS.Items.Count > 0 Then SlotS.Items.Clear()
      For Each sSlot In ValidSlotsArray
        Select Case sSlot
          Case "-"
            SlotS.Items.Add(sSlot)
          Case SlotS.Text
            SlotS.Items.Add(sSlot)
          Case SlotR.Text
          Case SlotQ.Text
          Case Else
            SlotS.Items.Add(sSlot)
        End Select
      Next
    Catch ex As Exception
      TransferError(ex, Name & ".SlotS_DropDown")
    End Try
  End Sub

  ''' <summary>
  ''' Mirror of SlotS_DropDown, with R's own slot kept and the slots of S and Q left out.
  ''' </summary>
  Private Sub SlotR_DropDown(ByVal sender As Object, e As System.EventArgs) Handles SlotR.DropDown
    Dim sSlot As String
    Try
      If SlotR Is Nothing OrElse SlotR.Text = "" OrElse ValidSlotsArray Is Nothing Then Exit Sub
      If SlotR.Items.Count > 0 Then SlotR.Items.Clear()
      For Each sSlot In ValidSlotsArray
        Select Case sSlot
          Case "-"
            SlotR.Items.Add(sSlot)
          Case SlotR.Text
            SlotR.Items.Add(sSlot)
          Case SlotS.Text
          Case SlotQ.Text
          Case Else
            SlotR.Items.Add(sSlot)
            End Select
      Next
    Catch ex As Exception
      TransferError(ex, Name & ".SlotR_DropDown")
    End Try
  End Sub

  ''' <summary>
  ''' Mirror of SlotS_DropDown, with Q's own slot kept and the slots of S and R left out.
  ''' </summary>
  Private Sub SlotQ_DropDown(ByVal sender As Object, e As System.EventArgs) Handles SlotQ.DropDown
    Dim sSlot As String
    Try
      If SlotQ Is Nothing OrElse SlotQ.Text = "" OrElse ValidSlotsArray Is Nothing Then Exit Sub
      If SlotQ.Items.Count > 0 Then SlotQ.Items.Clear()
      For Each sSlot In ValidSlotsArray
        Select Case sSlot
          Case "-"
            SlotQ.Items.Add(sSlot)
          Case SlotQ.Text
            SlotQ.Items.Add(sSlot)
          Case SlotS.Text
          Case SlotR.Text
          Case Else
            SlotQ.Items.Add(sSlot)
        End Select
      Next
    Catch ex As Exception
      TransferError(ex, Name & ".SlotQ_DropDown")
    End Try
  End Sub

  ''' <summary>
  ''' "-" means no slot, which disables every S field. An assigned slot enables the main fields, but
  ''' BER and count are left for StatusS_TextChanged to decide from the status value.
  ''' </summary>
  Private Sub SlotS_Changed(sender As Object, e As System.EventArgs) Handles SlotS.TextChanged
    Try
      If SlotS Is Nothing OrElse SlotS.Text = "" Then Exit Sub
      Dim Disabled As Boolean = (SlotS.Text = "-")
      StatusS.valrevexDisableText = Disabled
      OutputS.valrevexDisableText = Disabled
      VtS.valrevexDisableText = Disabled
      XmtS.valrevexDisableText = Disabled
      RcvS.valrevexDisableText = Disabled
      ThreshS.valrevexDisableText = Disabled
      PriorityS.valrevexDisableText = Disabled
      ForceS.valrevexDisableText = Disabled
      SoyS.valrevexDisableText = Disabled
      If Disabled Then
        LocBerS.valrevexDisableText = Disabled
        LocCntS.valrevexDisableText = Disabled
        FarBerS.valrevexDisableText = Disabled
        FarCntS.valrevexDisableText = Disabled
      End If
      ' Both handlers are re-run because they skip disabled controls, so their results depend on
      ' the flags just set.
      StatusS_TextChanged(Nothing, Nothing)
      Rcv_TextChanged(RcvS, Nothing)
    Catch ex As Exception
      TransferError(ex, Name & ".SlotS_Changed")
    End Try
  End Sub

  ''' <summary>
  ''' Same slot-driven enabling as SlotS_Changed, applied to the R fields.
  ''' </summary>
  Private Sub SlotR_Changed(sender As Object, e As System.EventArgs) Handles SlotR.TextChanged
    Try
      If SlotR Is Nothing OrElse SlotR.Text = "" Then Exit Sub
      Dim Disabled As Boolean = (SlotR.Text = "-")
      StatusR.valrevexDisableText = Disabled
      OutputR.valrevexDisableText = Disabled
      VtR.valrevexDisableText = Disabled
      XmtR.valrevexDisableText = Disabled
      RcvR.valrevexDisableText = Disabled
      ThreshR.valrevexDisableText = Disabled
      PriorityR.valrevexDisableText = Disabled
      ForceR.valrevexDisableText = Disabled
      SoyR.valrevexDisableText = Disabled
      If Disabled Then
        LocBerR.valrevexDisableText = Disabled
        LocCntR.valrevexDisableText = Disabled
        FarBerR.valrevexDisableText = Disabled
        FarCntR.valrevexDisableText = Disabled
      End If
      StatusR_TextChanged(Nothing, Nothing)
      Rcv_TextChanged(RcvR, Nothing)
    Catch ex As Exception
      TransferError(ex, Name & ".SlotR_Changed")
    End Try
  End Sub

  ''' <summary>
  ''' Same slot-driven enabling as SlotS_Changed, applied to the Q fields.
  ''' </summary>
  Private Sub SlotQ_Changed(sender As Object, e As System.EventArgs) Handles SlotQ.TextChanged
    Try
      If SlotQ Is Nothing OrElse SlotQ.Text = "" Then Exit Sub
      Dim Disabled As Boolean = (SlotQ.Text = "-")
      StatusQ.valrevexDisableText = Disabled
      OutputQ.valrevexDisableText = Disabled
      VtQ.valrevexDisableText = Disabled
      XmtQ.valrevexDisableText = Disabled
      RcvQ.valrevexDisableText = Disabled
      ThreshQ.valrevexDisableText = Disabled
      PriorityQ.valrevexDisableText = Disabled
      ForceQ.valrevexDisableText = Disabled
      SoyQ.valrevexDisableText = Disabled
      If Disabled Then
        LocBerQ.valrevexDisableText = Disabled
        LocCntQ.valrevexDisableText = Disabled
        FarBerQ.valrevexDisableText = Disabled
        FarCntQ.valrevexDisableText = Disabled
      End If
      StatusQ_TextChanged(Nothing, Nothing)
      Rcv_TextChanged(RcvQ, Nothing)
    Catch ex As Exception
      TransferError(ex, Name & ".SlotQ_Changed")
    End Try
  End Sub

  Private Sub ReassignCommPathElement(cb As valrevexComboBox) Handles SlotS.OnCbValueChanged, SlotR.OnCbValueChanged, SlotQ.OnCbValueChanged
    Try
      ' The combo box's position in SlotComboboxesArray is used as its element index. A box
      ' missing from the array gives -1 from Array.IndexOf.
      ClearPathElement(cb, Array.IndexOf(SlotComboboxesArray, cb))
    Catch ex As Exception
      TransferError(ex, Name & ".ReassignCommPathElement")
    End Try
  End Sub
  ''' <summary>
  ''' Shows the metric line build-out as a feet range in the companion label, and shows "-" when
  ''' disabled. Text is matched by suffix, so "0-40 m" maps to "0-133 ft". Any unmatched text shows
  ''' "changed", and errors are ignored.
  ''' </summary>
  Private Sub LboS_TextChanged(sender As Object, e As System.EventArgs) Handles LboS.TextChanged
    Try
      If LboS.valrevexDisableText = True Then
        Lbo1S.Text = "-"
        Exit Sub
      End If
      If LboS.Text.EndsWith("-40 m") Then
        Lbo1S.Text = "0-133 ft"
      ElseIf LboS.Text.EndsWith("-80 m") Then
        Lbo1S.Text = "133-266 ft"
      ElseIf LboS.Text.EndsWith("-120 m") Then
        Lbo1S.Text = "266-399 ft"
      ElseIf LboS.Text.EndsWith("-160 m") Then
        Lbo1S.Text = "399-533 ft"
      ElseIf LboS.Text.EndsWith("-200 m") Then
        Lbo1S.Text = "533-655 ft"
      Else
        Lbo1S.Text = "changed"
      End If
    Catch
    End Try
  End Sub
  ''' <summary>
  ''' Same suffix mapping as LboS for R, except that unmatched text leaves the previous feet label
  ''' in place.
  ''' </summary>
  Private Sub LboR_TextChanged(sender As Object, e As System.EventArgs) Handles LboR.TextChanged
    Try
      If LboR.valrevexDisableText = True Then
        Lbo1R.Text = "-"
        Exit Sub
      End If
      If LboR.Text.EndsWith("-40 m") Then
        Lbo1R.Text = "0-133 ft"
      ElseIf LboR.Text.EndsWith("-80 m") Then
        Lbo1R.Text = "133-266 ft"
      ElseIf LboR.Text.EndsWith("-120 m") Then
        Lbo1R.Text = "266-399 ft"
      ElseIf LboR.Text.EndsWith("-160 m") Then
        Lbo1R.Text = "399-533 ft"
      ElseIf LboR.Text.EndsWith("-200 m") Then
        Lbo1R.Text = "533-655 ft"
      End If
    Catch
    End Try
  End Sub
  ''' <summary>
  ''' Same suffix mapping as LboS for Q; unmatched text likewise leaves the previous feet label.
  ''' </summary>
  Private Sub LboQ_TextChanged(sender As Object, e As System.EventArgs) Handles LboQ.TextChanged
    Try
      If LboQ.valrevexDisableText = True Then
        Lbo1Q.Text = "-"
        Exit Sub
      End If
      If LboQ.Text.EndsWith("-40 m") Then
        Lbo1Q.Text = "0-133 ft"
      ElseIf LboQ.Text.EndsWith("-80 m") Then
        Lbo1Q.Text = "133-266 ft"
      ElseIf LboQ.Text.EndsWith("-120 m") Then
        Lbo1Q.Text = "266-399 ft"
      ElseIf LboQ.Text.EndsWith("-160 m") Then
        Lbo1Q.Text = "399-533 ft"
      ElseIf LboQ.Text.EndsWith("-200 m") Then
        Lbo1Q.Text = "533-655 ft"
      End If
    Catch
    End Try
  End Sub
  ''' <summary>
  ''' An unassigned slot disables the seven DS1 fields of that column. The flag is read before the
  ''' Select, so an index outside m_AssignedSlots throws and goes to TransferError.
  ''' </summary>
  Private Sub RefreshDS1Tab(index As Integer)
    Try
      Dim flag As Boolean = Not (m_AssignedSlots(index))
      Select Case index
        Case 0
          OpModeS.valrevexDisableText = flag
          LineCodeS.valrevexDisableText = flag
          LboS.valrevexDisableText = flag
          Ds1AlmEnableS.valrevexDisableText = flag
          DS1StatusS.valrevexDisableText = flag
          BpvS.valrevexDisableText = flag
          clrBpvS.valrevexDisableText = flag
        Case 1
          OpModeR.valrevexDisableText = flag
          LineCodeR.valrevexDisableText = flag
          LboR.valrevexDisableText = flag
          Ds1AlmEnableR.valrevexDisableText = flag
          DS1StatusR.valrevexDisableText = flag
          BpvR.valrevexDisableText = flag
          clrBpvR.valrevexDisableText = flag
        Case 2
          OpModeQ.valrevexDisableText = flag
          LineCodeQ.valrevexDisableText = flag
          LboQ.valrevexDisableText = flag
          Ds1AlmEnableQ.valrevexDisableText = flag
          Ds1StatusQ.valrevexDisableText = flag
          BpvQ.valrevexDisableText = flag
          ClrBpvQ.valrevexDisableText = flag
        Case Else
      End Select
    Catch ex As Exception
      TransferError(ex, Name & ".RefreshDS1Tab")
    End Try
  End Sub

#End Region

#Region "Table JVT"
  Private Sub JvtS_CheckedChanged(sender As Object, e As System.EventArgs) Handles JvtS.CheckedChanged
    Try
      RefreshJvtDataTable(JvtS, 3)
    Catch ex As Exception
      TransferError(ex, Name & ".JvtS_CheckedChanged")
    End Try
  End Sub
#End Region

''' <summary>
''' Hover help for the feet labels. DirectCast throws on a non-Label sender, and the Catch then
''' clears the help text.
''' </summary>
Private Sub Lbo1_MouseEnter(sender As Object, e As System.EventArgs) Handles Lbo1S.MouseEnter, Lbo1R.MouseEnter, Lbo1Q.MouseEnter
  Try
    Dim lbo1 As Label = DirectCast(sender, Label)
    If lbo1 Is Nothing Then Return
    Select Case lbo1.Text
      Case ""
        lblHelp.Text = ""
      Case "-"
        lblHelp.Text = "Disabled"
      Case Else
        lblHelp.Text = "LBO is set for " & lbo1.Text
    End Select
  Catch
    lblHelp.Text = ""
  End Try
End Sub

Private Sub Lbo1_MouseLeave(sender As Object, e As System.EventArgs) Handles Lbo1S.MouseLeave, Lbo1R.MouseLeave, Lbo1Q.MouseLeave
  Try
    lblHelp.Text = ""
  Catch
  End Try
End Sub

End Class
