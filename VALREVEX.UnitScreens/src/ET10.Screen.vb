' A unit screen built on UnitBaseControl. Assigning a unit clears the slot state, chooses one of
' two label sets by the unit's Sdh flag, shows or hides fields by unit version, and then replays
' the tab-change handler so the visible tab matches the new unit. Seven slot checkboxes decide
' which per-slot fields are enabled, and each slot's status text decides whether its local and
' far-end counters stay enabled. Configure and Undo let the base class run first and then reorder
' the changes so that JvtSlotAssigned entries come last. The slot-assigned alert keeps
' m_AssignedSlots up to date, and that array sets which data-slot radio buttons can be chosen on
' tab 2; the chosen button sets the group shown in jvtDataTable.
Option Explicit On
Option Strict Off

Imports VALREVEX_Common.Utilities
Imports valrevexControls
Imports valrevexUnitControl
Imports VALREVEX.Service.Extensions
Imports System.Windows.Forms

Partial Public Class ET10
    Inherits UnitBaseControl

#Region "Unit Specific Variables"
#End Region

#Region "       SLOT CHECKBOXES"

#End Region

#Region "   Initialization Events"
    ''' <summary>
    ''' The setter resets the screen before handing the unit to the base class. Controls are hidden,
    ''' m_AssignedSlots is cleared, the data table group returns to 0 and every slot radio button is
    ''' unchecked, so nothing from the previous unit is left selected.
    ''' </summary>
    <CLSCompliant(False)> _
    Protected Overrides Property Unit() As Global.VALREVEX.Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal value As Global.VALREVEX.Service.Data.IUnit)
            ' Exit Property inside this Try still runs the Finally block, so clearing the unit
            ' leaves MainTabControl hidden.
            Try
                clrMacTbl.Visible = False
                MainTabControl.Visible = False
                lblUnitName.Text = "Unit loading..."

                ' m_AssignedSlots may not exist yet on the first assignment, so it is cleared only
                ' when present.
                If Not (m_AssignedSlots Is Nothing) Then
                    Array.Clear(m_AssignedSlots, 0, m_AssignedSlots.Length)
                End If

                jvtDataTable.valrevexGrpIndex = 0
                For i As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
                    VTSlotRadioButtons(i).Checked = False
                Next
                ' The base property is set before the Sdh and Version reads below, because those
                ' go through the Unit getter, which returns MyBase.Unit.
                MyBase.Unit = value
                If value Is Nothing Then Exit Property

                ' Sdh chooses the label set. ShowSdh and ShowSonet also make exactly one of
                ' LocStatus and LocStatus1 visible.
                If Unit.Sdh Then
                    Me.ShowSdh()
                Else
                    Me.ShowSonet()
                End If

                AdjustFieldByUnitVersion(value.Version())

                ' The handler is called directly with no sender so that the tab already selected
                ' gets its per-tab refresh. Selecting a tab would not raise SelectedIndexChanged
                ' when the index has not changed.
                Me.MainTabControl_SelectedIndexChanged(Nothing, Nothing)

            Catch ex As Exception
                clrMacTbl.Visible = True
                TransferError(ex, Me.Name & ".SetUnit")
            Finally
                ' The tab control is shown again only when a unit was assigned, whether or not
                ' loading threw.
                MainTabControl.Visible = (value IsNot Nothing)
            End Try
        End Set
    End Property
#End Region

#Region "   Configuration Events"
    ''' <summary>
    ''' The base class fills the index and value arrays first, and SortConfig then reorders them in
    ''' place.
    ''' </summary>
    Protected Overrides Sub Configure(ByVal BothSides As Boolean, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try
            MyBase.Configure(BothSides, IndicesArray, ValuesArray)
            SortConfig(IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Configure")
        End Try
    End Sub

    ''' <summary>
    ''' Undo uses the same reordering as Configure, so entries undone in one call come in the same
    ''' order: other datapoints, then JvtSlotAssigned entries set to False, then those set to True.
    ''' </summary>
    Protected Overrides Sub Undo(ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try
            MyBase.Undo(IndicesArray, ValuesArray)
            SortConfig(IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Undo")
        End Try
    End Sub

    ''' <summary>
    ''' No prompt is shown when the unit is local or its rack is unchanged, and neither shelf nor
    ''' slot is edited. A non-local unit with an edited rack is always prompted, as is any unit with
    ''' an edited shelf or slot.
    ''' </summary>
    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            If UnitIsLocal Or Not Rack.IsEdited Then
                If Shelf.IsEdited Then
                    'Allow
                ElseIf Slot.IsEdited Then
                    'Allow
                Else
                    Exit Sub
                End If
            End If

            Dim msg As String
            msg = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
            msg += "This will cause the unit view to reload at the end of configuration and " &
                "Undo function will not be available for all previous configurations for this unit in this session. "
            msg += "You will not be able to Undo last changes. Proceed?"

            ' With OK, Cancel keeps whatever value the caller passed in, and only
            ' UpdatePhysLocation is set. With Cancel, both are set so the configuration stops and
            ' the location is not updated.
            If MsgBox(msg, MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical Or MsgBoxStyle.Question, _
                      "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                UpdatePhysLocation = True
            Else
                Cancel = True
                UpdatePhysLocation = False
            End If
        Catch ex As Exception
            ' If anything throws, the configuration goes ahead without a physical-location update.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

    ''' <summary>
    ''' The arrays are passed ByVal, but they are reference types, so the swaps change the caller's
    ''' arrays. Each row of IndicesArray has four columns, and column 2 holds the datapoint index
    ''' compared with JvtSlotAssigned.
    ''' </summary>
    Private Sub SortConfig(ByVal IndicesArray As System.Array, ByVal ValuesArray As System.Array)
        Try
            If IndicesArray Is Nothing OrElse ValuesArray Is Nothing Then Exit Sub
            Dim maxIndex, dpIndex, i, j As Integer
            ' Group 0 is used to look up the datapoint index. Rows match on index alone, so a
            ' JvtSlotAssigned row from any group is moved.
            dpIndex = Unit.DatapointIndexByName(0, "JvtSlotAssigned")
            maxIndex = IndicesArray.GetUpperBound(0)
            i = IndicesArray.GetLowerBound(0)
            ' The first pass moves every JvtSlotAssigned row whose value is True to the end and
            ' shrinks maxIndex. After a swap, i is not advanced, so the row just brought into
            ' position i is checked too. Example: A, S=True, B, S=False. Row 1 swaps with row 3,
            ' giving A, S=False, B, S=True, and maxIndex becomes 2.
            Do While i <= maxIndex
                If CType(IndicesArray.GetValue(i, 2), Integer) = dpIndex AndAlso CType(ValuesArray.GetValue(i), Boolean) Then
                    SwapValues(i, maxIndex, IndicesArray, ValuesArray)
                    maxIndex -= 1
                Else
                    i += 1
                End If
            Loop
            j = IndicesArray.GetLowerBound(0)
            ' The second pass moves the False rows to just before the True block. Continuing the
            ' example, row 1 swaps with row 2, giving A, B, S=False, S=True. Rows that do not
            ' match can change their relative order, because swaps are used.
            Do While j <= maxIndex
                If CType(IndicesArray.GetValue(j, 2), Integer) = dpIndex AndAlso Not CType(ValuesArray.GetValue(j), Boolean) Then
                    SwapValues(j, maxIndex, IndicesArray, ValuesArray)
                    maxIndex -= 1
                Else
                    j += 1
                End If
            Loop
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SortConfig")
        End Try
    End Sub

    ''' <summary>
    ''' Rows i and j are exchanged across all four index columns and the value, so each value stays
    ''' with its index row. When i equals j, nothing changes.
    ''' </summary>
    Private Sub SwapValues(ByVal i As Integer, ByVal j As Integer, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Dim temp As Object = IndicesArray.GetValue(j, 0)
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
#End Region

#Region "   Tab Change Events"
    ''' <summary>
    ''' The page is hidden and a wait cursor shown while it is updated. SelectedCollectionIndex is
    ''' set to the tab index before the per-tab work.
    ''' </summary>
    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainTabControl.SelectedIndexChanged
        Try
            Dim tabIdx As Integer
            tabIdx = MainTabControl.SelectedIndex

            Me.Cursor = Cursors.WaitCursor
            With MainTabControl.TabPages(tabIdx)
                .Visible = False

                SelectedCollectionIndex = tabIdx
                Select Case tabIdx
                    ' Tab 2 rebuilds the data-slot radio buttons from m_AssignedSlots, because
                    ' alerts only refresh them while this tab is shown.
                    Case 2
                        RefreshJvtDataSlots()
                    ' On tab 0 the seven checkbox handlers are replayed so each slot's fields
                    ' match its checkbox and status before the page is shown.
                    Case 0
                        JvtSlot_CheckedChanged(JvtSlot1, Nothing)
                        JvtSlot_CheckedChanged(JvtSlot2, Nothing)
                        JvtSlot_CheckedChanged(JvtSlot3, Nothing)
                        JvtSlot_CheckedChanged(JvtSlot4, Nothing)
                        JvtSlot_CheckedChanged(JvtSlot5, Nothing)
                        JvtSlot_CheckedChanged(JvtSlot6, Nothing)
                        JvtSlot_CheckedChanged(JvtSlot7, Nothing)
                End Select

                .Visible = True

            End With
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            TransferError(ex, "MainTab Changed")
        End Try
    End Sub

#End Region

#Region "   Alert Event"
    ''' <summary>
    ''' Index selects the slot in m_AssignedSlots. Nothing is redrawn when the value has not
    ''' changed. A change while another tab is shown is picked up the next time tab 2 is selected.
    ''' </summary>
    Public Sub OnSlotAssignedAlert(ByVal sender As valrevexObjects.valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            'This alert is only really needed to refresh the JVT DataTable display
            'since the options are grayed appropriately on the PortSel dropdown.
            Dim newVal As Boolean = CType(Value, Boolean)
            If m_AssignedSlots(Index) <> newVal Then
                m_AssignedSlots(Index) = newVal
                'display collection on selected tab
                If MainTabControl.SelectedIndex = 2 Then
                    RefreshJvtDataSlots()
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnSlotAssignedAlert")
        End Try
    End Sub
#End Region


#Region " - ET TYPE DEPENDENT SETTING CHANGES"
    ''' <summary>
    ''' Sets the first label set and shows LocStatus. ShowSdh sets the other label set and shows
    ''' LocStatus1 instead.
    ''' </summary>
    Private Sub ShowSonet()
        lblJvtVt.Text = "VT#"
        lblJifTx.Text = "JIF Transmit"
        lblJifRcv.Text = "JIF Receive"
        lblJifRcvOvSec.Text = "JIF Rcv Overflow (sec)"
        lblJif2Lan.Text = "Bridge JIF to LAN"
        lblLan2Jif.Text = "Bridge LAN to JIF"
        TabJvtData.Text = "Show VT"
        grbJvtSel.Text = "JIFport Slot"
        grbJvtData.Text = "VT Superframe"
        lblV5.Text = "V5 = Start of VT-SPE"
        LocStatus.Visible = True
        LocStatus1.Visible = False
    End Sub
    Private Sub ShowSdh()
        lblJvtVt.Text = "TU-1#"
        lblJifTx.Text = "TIF Transmit"
        lblJifRcv.Text = "TIF Receive"
        lblJifRcvOvSec.Text = "TIF Rcv Overflow (sec)"
        lblJif2Lan.Text = "Bridge TIF to LAN"
        lblLan2Jif.Text = "Bridge LAN to TIF"
        TabJvtData.Text = "Show TU-11"
        grbJvtSel.Text = "TIFport Slot"
        grbJvtData.Text = "TU-11 Multiframe"
        lblV5.Text = "V5 = Start of VC-11"
        LocStatus.Visible = False
        LocStatus1.Visible = True
    End Sub
    ''' <summary>
    ''' Example: version 4 gives v1 = True, so Aging1 and the single LanUtil pair are shown,
    ''' AgingTime and the in/out LAN utilisation pair are hidden, Entries text is disabled and
    ''' clrMacTbl is disabled. Version 5 or above reverses each of these. Errors are ignored and the
    ''' fields keep their previous state.
    ''' </summary>
    Private Sub AdjustFieldByUnitVersion(ByVal unitVersion As Short)
        Try
            'Enhancement items:
            'Version 1 obsoletes button
            Dim v1 As Boolean = (unitVersion < 5)

            Aging1.Visible = v1
            AgingTime.Visible = Not v1
            Entries.valrevexDisableText = v1
            clrMacTbl.Enabled = Not v1
            LanUtilOut.Visible = Not v1
            LanUtilIn.Visible = Not v1
            lblLanOutUtil.Visible = Not v1
            lblLanInUtil.Visible = Not v1
            LanUtil.Visible = v1
            lblLanUtil.Visible = v1

        Catch
        End Try

    End Sub
#End Region

#Region "       FORM TEXTCHANGED EVENTS"
    ''' <summary>
    ''' Only enabled labels with text are recoloured: "-" gets the normal control colour and any
    ''' other text gets light sky blue. A disabled or empty label keeps its current colour.
    ''' </summary>
    Private Sub Rcv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
      Handles RcvByte1.TextChanged, RcvByte2.TextChanged, RcvByte3.TextChanged, _
      RcvByte4.TextChanged, RcvByte5.TextChanged, RcvByte6.TextChanged, _
      RcvByte7.TextChanged
        Try
            Dim lbl As valrevexLabel = CType(sender, valrevexLabel)
            If ((Not lbl.valrevexDisableText) AndAlso lbl.Text <> "") Then
                If lbl.Text <> "-" Then
                    lbl.BackColor = Color.LightSkyBlue
                Else
                    lbl.BackColor = SystemColors.Control
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Rcv_TextChanged")
        End Try
    End Sub
    ''' <summary>
    ''' The status text is mapped through ValueTag. A tag below 4 disables the local and far-end
    ''' counters of that slot. A tag of 6 disables only the far-end pair. Example: tag 2 disables
    ''' all four, tag 6 leaves LBer and LCnt enabled, and tag 4 or 5 enables all four.
    ''' </summary>
    Private Sub Status_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
      Handles Status1.TextChanged, Status2.TextChanged, Status3.TextChanged, _
      Status4.TextChanged, Status5.TextChanged, Status6.TextChanged, _
      Status7.TextChanged
        Try
            Dim lbl As valrevexLabel = CType(sender, valrevexLabel)
            ' Nothing changes for a disabled or empty status, which is why JvtSlot_CheckedChanged
            ' disables the counters itself when a slot is unchecked.
            If ((Not lbl.valrevexDisableText) AndAlso lbl.Text <> "") Then
                Dim val As Integer = lbl.ValueTag(lbl.Text)
                Dim missing As Boolean = (val < 4)
                Dim farEndOff As Boolean = (val = 6)
                ' valrevexDpArrayIndex 0 to 6 maps to the fields numbered 1 to 7.
                Select Case lbl.valrevexDpArrayIndex
                    Case 0
                        LBer1.valrevexDisableText = missing
                        LCnt1.valrevexDisableText = missing
                        FBer1.valrevexDisableText = missing Or farEndOff
                        FCnt1.valrevexDisableText = missing Or farEndOff
                    Case 1
                        LBer2.valrevexDisableText = missing
                        LCnt2.valrevexDisableText = missing
                        FBer2.valrevexDisableText = missing Or farEndOff
                        FCnt2.valrevexDisableText = missing Or farEndOff
                    Case 2
                        LBer3.valrevexDisableText = missing
                        LCnt3.valrevexDisableText = missing
                        FBer3.valrevexDisableText = missing Or farEndOff
                        FCnt3.valrevexDisableText = missing Or farEndOff
                    Case 3
                        LBer4.valrevexDisableText = missing
                        LCnt4.valrevexDisableText = missing
                        FBer4.valrevexDisableText = missing Or farEndOff
                        FCnt4.valrevexDisableText = missing Or farEndOff
                    Case 4
                        LBer5.valrevexDisableText = missing
                        LCnt5.valrevexDisableText = missing
                        FBer5.valrevexDisableText = missing Or farEndOff
                        FCnt5.valrevexDisableText = missing Or farEndOff
                    Case 5
                        LBer6.valrevexDisableText = missing
                        LCnt6.valrevexDisableText = missing
                        FBer6.valrevexDisableText = missing Or farEndOff
                        FCnt6.valrevexDisableText = missing Or farEndOff
                    Case 6
                        LBer7.valrevexDisableText = missing
                        LCnt7.valrevexDisableText = missing
                        FBer7.valrevexDisableText = missing Or farEndOff
                        FCnt7.valrevexDisableText = missing Or farEndOff
                End Select
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".Status_TextChanged")
        End Try
    End Sub
#End Region

#Region "       FORM JVTPORT CHECKEDCHANGED EVENTS"
    ''' <summary>
    ''' The checkbox's valrevexDpArrayIndex selects one of the seven slot rows. val is True when the
    ''' slot is unchecked, and then every field in that row is disabled. When the slot is checked,
    ''' the four counters are not set directly and are left for Status_TextChanged to decide from
    ''' the status tag.
    ''' </summary>
    Private Sub JvtSlot_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JvtSlot1.CheckedChanged, JvtSlot2.CheckedChanged, JvtSlot3.CheckedChanged, JvtSlot4.CheckedChanged, JvtSlot5.CheckedChanged, JvtSlot6.CheckedChanged, JvtSlot7.CheckedChanged
        Try
            Dim cb As valrevexCheckBox = CType(sender, valrevexCheckBox)
            Dim val As Boolean = Not cb.Checked
            Select Case cb.valrevexDpArrayIndex
                Case 0
                    Vt1.valrevexDisableText = val
                    XmtTest1.valrevexDisableText = val
                    RcvByte1.valrevexDisableText = val
                    ' The receive label's enabled state is set first, and its colour is then
                    ' redone to match.
                    Rcv_TextChanged(RcvByte1, Nothing)
                    If val Then
                        LBer1.valrevexDisableText = val
                        LCnt1.valrevexDisableText = val
                        FBer1.valrevexDisableText = val
                        FCnt1.valrevexDisableText = val
                    End If
                    ' The status label's enabled state is set before Status_TextChanged runs, so
                    ' that handler sees the new state. For an unchecked slot it then skips, and
                    ' the counters stay disabled.
                    Status1.valrevexDisableText = val
                    Status_TextChanged(Status1, e)

                Case 1
                    Vt2.valrevexDisableText = val
                    XmtTest2.valrevexDisableText = val
                    RcvByte2.valrevexDisableText = val
                    Rcv_TextChanged(RcvByte2, Nothing)
                    If val Then
                        LBer2.valrevexDisableText = val
                        LCnt2.valrevexDisableText = val
                        FBer2.valrevexDisableText = val
                        FCnt2.valrevexDisableText = val
                    End If
                    Status2.valrevexDisableText = val
                    Status_TextChanged(Status2, e)

                Case 2
                    Vt3.valrevexDisableText = val
                    XmtTest3.valrevexDisableText = val
                    RcvByte3.valrevexDisableText = val
                    Rcv_TextChanged(RcvByte3, Nothing)
                    If val Then
                        LBer3.valrevexDisableText = val
                        LCnt3.valrevexDisableText = val
                        FBer3.valrevexDisableText = val
                        FCnt3.valrevexDisableText = val
                    End If
                    Status3.valrevexDisableText = val
                    Status_TextChanged(Status3, e)

                Case 3
                    Vt4.valrevexDisableText = val
                    XmtTest4.valrevexDisableText = val
                    RcvByte4.valrevexDisableText = val
                    Rcv_TextChanged(RcvByte4, Nothing)
                    If val Then
                        LBer4.valrevexDisableText = val
                        LCnt4.valrevexDisableText = val
                        FBer4.valrevexDisableText = val
                        FCnt4.valrevexDisableText = val
                    End If
                    Status4.valrevexDisableText = val
                    Status_TextChanged(Status4, e)

                Case 4
                    Vt5.valrevexDisableText = val
                    XmtTest5.valrevexDisableText = val
                    RcvByte5.valrevexDisableText = val
                    Rcv_TextChanged(RcvByte5, Nothing)
                    If val Then
                        LBer5.valrevexDisableText = val
                        LCnt5.valrevexDisableText = val
                        FBer5.valrevexDisableText = val
                        FCnt5.valrevexDisableText = val
                    End If
                    Status5.valrevexDisableText = val
                    Status_TextChanged(Status5, e)

                Case 5
                    Vt6.valrevexDisableText = val
                    XmtTest6.valrevexDisableText = val
                    RcvByte6.valrevexDisableText = val
                    Rcv_TextChanged(RcvByte6, Nothing)
                    If val Then
                        LBer6.valrevexDisableText = val
                        LCnt6.valrevexDisableText = val
                        FBer6.valrevexDisableText = val
                        FCnt6.valrevexDisableText = val
                    End If
                    Status6.valrevexDisableText = val
                    Status_TextChanged(Status6, e)

                Case 6
                    Vt7.valrevexDisableText = val
                    XmtTest7.valrevexDisableText = val
                    RcvByte7.valrevexDisableText = val
                    Rcv_TextChanged(RcvByte7, Nothing)
                    If val Then
                        LBer7.valrevexDisableText = val
                        LCnt7.valrevexDisableText = val
                        FBer7.valrevexDisableText = val
                        FCnt7.valrevexDisableText = val
                    End If
                    Status7.valrevexDisableText = val
                    Status_TextChanged(Status7, e)

            End Select

        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtSlot_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' The checkbox's position in SlotCheckboxesArray is passed as the slot number. Array.IndexOf
    ''' returns -1 for a checkbox that is not in the array.
    ''' </summary>
    Private Sub ReassignCommPathElement(ByVal cb As valrevexCheckBox) Handles JvtSlot1.OnCbValueChanged, JvtSlot2.OnCbValueChanged, JvtSlot3.OnCbValueChanged, JvtSlot4.OnCbValueChanged, JvtSlot5.OnCbValueChanged, JvtSlot6.OnCbValueChanged, JvtSlot7.OnCbValueChanged
        Try
            ClearPathElement(cb, Array.IndexOf(SlotCheckboxesArray, cb))
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ReassignCommPathElement")
        End Try
    End Sub
#End Region

#Region "       FORM AGING TIME MOUSEOVER EVENTS"
    ''' <summary>
    ''' The help text is shown only while the pointer is over Aging1, and MouseLeave clears it
    ''' again.
    ''' </summary>
    Private Sub Aging1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aging1.MouseEnter
        lblHelp.Text = "Aging time is not programmable for Versions below 1.04. Setting is fixed at 24 minutes."
    End Sub

    Private Sub Aging1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aging1.MouseLeave
        lblHelp.Text = ""
    End Sub
#End Region

#Region "       FORM PORTSEL DROPDOWN EVENTS"
    Private Sub PortSel_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles PortSel.DropDown
        Try
            ' valrevexGrpIndex is one-based here, so zero means no group, and 1 is subtracted for
            ' DatapointByName.
            If Not PortSel.valrevexGrpIndex > 0 Then Exit Sub ' colln groupindex can't be zero
            'Hide V2.1 defined but unsupported Pdi slot
            'Hide all but 1st 7 assigned tributaries for Version < 5 (JvtSlotAssigned1 ..JvtSlotAssigned7)
            Dim dp As Global.VALREVEX.Service.Data.IDatapoint = Unit.DatapointByName(PortSel.valrevexGrpIndex - 1, PortSel.valrevexDpName)
            ' When the group index, datapoint or allowed values are missing, the method exits
            ' before Items.Clear, so the list keeps its earlier items.
            If dp Is Nothing Then Exit Sub

            Dim allowedValues As System.Array = dp.AllowedValues
            If allowedValues Is Nothing Then Exit Sub

            PortSel.Items.Clear()
            For i As Integer = 0 To allowedValues.Length - 1
                Dim s As String = allowedValues.GetValue(i).ToString
                ' Values tagged 4 or higher are listed only for unit versions 5 and above. Lower tags
                ' are always listed. The list is rebuilt on every drop-down.
                If dp.ValueTag(s) < 4 Or Unit.Version >= 5 Then
                    PortSel.Items.Add(s)
                End If
            Next

        Catch ex As Exception
            TransferError(ex, Me.Name & ".PortSel.Dropdown: Datapoint values not available")
        End Try

    End Sub
#End Region

#Region "       JVT RADIOBUTTON CLICK EVENTS"
    ''' <summary>
    ''' Radio button Jvt1 passes group index 3, and Jvt2 through Jvt7 pass 4 through 9.
    ''' RefreshJvtDataTable subtracts 3 to get the slot index, so Jvt3 gives group 5 and slot index
    ''' 2.
    ''' </summary>
    Private Sub Jvt1_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles Jvt1.CheckedChanged
        Try
            RefreshJvtDataTable(Jvt1, 3)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtS_CheckedChanged")
        End Try
    End Sub

    Private Sub Jvt2_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles Jvt2.CheckedChanged
        Try
            RefreshJvtDataTable(Jvt2, 4)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtR_CheckedChanged")
        End Try
    End Sub

    Private Sub Jvt3_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles Jvt3.CheckedChanged
        Try
            RefreshJvtDataTable(Jvt3, 5)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtQ_CheckedChanged")
        End Try
    End Sub

    Private Sub Jvt4_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles Jvt4.CheckedChanged
        Try
            RefreshJvtDataTable(Jvt4, 6)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtP_CheckedChanged")
        End Try
    End Sub

    Private Sub Jvt5_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles Jvt5.CheckedChanged
        Try
            RefreshJvtDataTable(Jvt5, 7)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtP_CheckedChanged")
        End Try
    End Sub

    Private Sub Jvt6_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles Jvt6.CheckedChanged
        Try
            RefreshJvtDataTable(Jvt6, 8)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtP_CheckedChanged")
        End Try
    End Sub

    Private Sub Jvt7_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles Jvt7.CheckedChanged
        Try
            RefreshJvtDataTable(Jvt7, 9)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtP_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' A slot's button is enabled only when the slot is assigned and Me(i) is 255 or between 1 and
    ''' 28. Example: 0 or 29 disables it, while 255 or 12 enables it. A checked button that becomes
    ''' disabled is unchecked.
    ''' </summary>
    Private Sub RefreshJvtDataSlots()
        Try
            Dim noneSel As Boolean = True
            Dim i As Integer, val As Byte
            For i = 0 To VTSlotRadioButtons.GetUpperBound(0)
                'Based on assigned slots disable slots that are not available
                Dim rb As RadioButton = VTSlotRadioButtons(i)
                val = Me(i)
                rb.Enabled = (m_AssignedSlots(i) AndAlso ((val = 255) OrElse (val > 0 AndAlso val < 29)))
                If rb.Checked Then
                    If rb.Enabled Then
                        noneSel = False
                        m_VTSlotCheckedIndex = i
                    ElseIf rb.Checked Then
                        rb.Checked = False
                        m_VTSlotCheckedIndex = -1
                    End If
                End If
            Next
            ' When no enabled button is checked, the first enabled one is checked. Setting Checked
            ' raises that button's CheckedChanged handler before the loop exits.
            If noneSel Then
                m_VTSlotCheckedIndex = -1
                For i = 0 To VTSlotRadioButtons.GetUpperBound(0)
                    With VTSlotRadioButtons(i)
                        If .Enabled Then
                            .Checked = True
                            m_VTSlotCheckedIndex = i
                            Exit For
                        End If
                    End With
                Next
            End If
            ' The table and legend are shown only when a slot is selected; otherwise the
            ' no-assigned label is shown.
            Dim doDisplay As Boolean = (m_VTSlotCheckedIndex >= 0)
            jvtDataTable.Visible = doDisplay
            pnlLegend.Visible = doDisplay
            lblNoAssigned.Visible = Not doDisplay
        Catch ex As Exception
            TransferError(ex, Me.Name & ".RefreshJvtDataSlots")
        End Try
    End Sub

    ''' <summary>
    ''' This runs for both unchecking and checking, so the old button resets the index to -1 and the
    ''' newly checked one then sets it. The table's group is changed and collection 2 reset only
    ''' while tab 2 is shown.
    ''' </summary>
    Private Sub RefreshJvtDataTable(ByVal rb As RadioButton, ByVal grpIndex As Integer)
        m_VTSlotCheckedIndex = -1
        If rb.Checked Then
            m_VTSlotCheckedIndex = grpIndex - 3
            If MainTabControl.SelectedIndex = 2 Then
                jvtDataTable.valrevexGrpIndex = grpIndex
                ResetCollection(2, True)
            End If
        End If
    End Sub

#End Region


End Class
