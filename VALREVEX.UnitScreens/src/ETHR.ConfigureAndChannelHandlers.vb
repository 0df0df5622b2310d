' Drives the configuration and channel views of the ETHR unit screen. Loading a unit resets the
' per-slot state, relabels the screen for SDH or SONET, and then refreshes whichever tab is
' showing. Configure and Undo let the base class run first, then reorder the index and value
' arrays so that JvtSlotAssigned entries end up last, with cleared ones ahead of set ones. Each
' slot checkbox sets the enable state of its row, and the row's status text then decides which BER
' and count fields stay enabled, so JvtSlot_CheckedChanged, Rcv_TextChanged and Status_TextChanged
' run as a chain. A zero-reference toggle stores the current counter readings as baselines, and
' the shown counts are measured from them.
Imports System.Math
Imports ValrevexControls
Imports Valrevex.Data
Imports VALREVEX.Service.Extensions

Partial Public Class ETHR : Inherits UnitBaseControl

    <CLSCompliant(False)>
    Protected Overrides Property Unit() As Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(UnitData As Service.Data.IUnit)
            ' The tab control stays hidden from here until the Finally block, so the user never
            ' sees a half-loaded unit.
            Try
                MainTabControl.Visible = False
                lblUnitName.Text = "Unit loading..."
                ' Cached slot-assigned flags from the previous unit are cleared, so
                ' OnSlotAssignedAlert treats the first alert for the new unit as a change whenever
                ' it reports True.
                If m_AssignedSlots IsNot Nothing Then
                    Array.Clear(m_AssignedSlots, 0, m_AssignedSlots.Length)
                End If

                ' Resetting the group index and unchecking every VT slot radio button keeps the
                ' data view from pointing at a slot of the previous unit.
                jvtDataTable.valrevexGrpIndex = 0 'clear VT#
                For j As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
                    VTSlotRadioButtons(j).Checked = False
                Next

                MyBase.Unit = UnitData
                ' Exit Property still runs the Finally block, so for a Nothing unit the tab
                ' control stays hidden and the label keeps its loading text.
                If UnitData Is Nothing Then Exit Property

                ' Choosing between ShowSdh and ShowSonet only swaps caption texts. The same
                ' controls serve both standards.
                If Unit.Sdh Then
                    ShowSdh()
                Else
                    ShowSonet()
                End If

                Relative.Checked = False
                ' Called directly with Nothing arguments so the currently selected tab is rebuilt
                ' for the new unit, just as if the user had switched to it.
                MainTabControl_SelectedIndexChanged(Nothing, Nothing)

            Catch ex As Exception
                TransferError(ex, Name & ".SetUnit")
            Finally
                ' Visibility follows whether a unit was given, even if loading failed partway and
                ' the error was passed to TransferError.
                MainTabControl.Visible = (UnitData IsNot Nothing)
            End Try
        End Set
    End Property

    Protected Overrides Sub Configure(BothSides As Boolean, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try
            ' The base call runs first and may replace the arrays, since they are passed ByRef.
            ' SortConfig then reorders whatever arrays the base leaves behind.
            MyBase.Configure(BothSides, IndicesArray, ValuesArray)
            SortConfig(IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Name & ".Configure")
        End Try
    End Sub

    Protected Overrides Sub Undo(ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try
            ' Same order as Configure: the base undo runs first, then the returned arrays are
            ' regrouped so that slot-assignment entries sit at the end.
            MyBase.Undo(IndicesArray, ValuesArray)
            SortConfig(IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Name & ".Undo")
        End Try
    End Sub

    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            ' A Rack edit counts only for a unit that is not local, while Shelf and Slot edits
            ' always trigger the prompt. If none of them is edited, Cancel and UpdatePhysLocation
            ' keep the values the caller passed in.
            If (Not UnitIsLocal And Rack.IsEdited) _
                OrElse Shelf.IsEdited _
                OrElse Slot.IsEdited Then

                Dim msg As String = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                msg &= "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                msg &= "You will not be able to Undo last changes. Proceed?"

                ' OK marks the physical location for update. Cancel aborts the configure and
                ' explicitly clears UpdatePhysLocation.
                If MsgBox(msg, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkCancel, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If
        Catch ex As Exception
            ' Any exception while checking or prompting lets the configure go ahead without a
            ' physical location update.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

    ''' <summary>
    ''' Regroups the parallel arrays in place: entries whose column 2 is not the JvtSlotAssigned
    ''' index come first, then assigned entries with False, then assigned entries with True.
    ''' Example: rows [A assigned True, B other, C assigned False] become [C,B,A] after the first
    ''' pass and [B,C,A] after the second. The order within each group is not kept.
    ''' </summary>
    Private Sub SortConfig(IndicesArray As System.Array, ValuesArray As System.Array)
        Try
            ' A Nothing array leaves the data untouched. The arrays are reference types, so swaps
            ' made here are seen by the caller even though they are passed ByVal.
            If (IndicesArray Is Nothing) OrElse (ValuesArray Is Nothing) Then Exit Sub
            ' Datapoint 0's index for JvtSlotAssigned is the key compared against column 2 of each
            ' row of IndicesArray.
            Dim AssignedIndex As Integer = Unit.DatapointIndexByName(0, "JvtSlotAssigned")

            Dim i As Integer
            Dim lastIndex As Integer = IndicesArray.GetUpperBound(0)
            i = IndicesArray.GetLowerBound(0)
            ' lastIndex shrinks with each swap, so entries already moved to the tail are never
            ' revisited. After a swap i is not advanced, so the entry that was swapped into i is
            ' checked too.
            Do While i <= lastIndex
                ' CBool throws if a value cannot be converted, which leaves the arrays partly
                ' sorted and sends the error to TransferError.
                If CInt(IndicesArray.GetValue(i, 2)) = AssignedIndex AndAlso CBool(ValuesArray.GetValue(i)) Then
                    SwapValues(i, lastIndex, IndicesArray, ValuesArray)
                    lastIndex -= 1
                Else
                    i += 1
                End If
            Loop

            ' The second pass starts over but stops before the True block that the first pass
            ' built, so set assignments stay after cleared ones.
            i = IndicesArray.GetLowerBound(0)
            Do While i <= lastIndex
                If CInt(IndicesArray.GetValue(i, 2)) = AssignedIndex AndAlso Not CBool(ValuesArray.GetValue(i)) Then
                    SwapValues(i, lastIndex, IndicesArray, ValuesArray)
                    lastIndex -= 1
                Else
                    i += 1
                End If
            Loop
        Catch ex As Exception
            TransferError(ex, Name & ".SortConfig")
        End Try
    End Sub

    ''' <summary>
    ''' Swaps rows i and j across four index columns (0 to 3) and the matching value, so both arrays
    ''' stay aligned row for row. Callers rely on IndicesArray being two-dimensional with at least
    ''' four columns.
    ''' </summary>
    Private Sub SwapValues(i As Integer, j As Integer, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try
            Dim tmp As Object
            tmp = IndicesArray.GetValue(j, 0)
            IndicesArray.SetValue(IndicesArray.GetValue(i, 0), j, 0)
            IndicesArray.SetValue(tmp, i, 0)

            tmp = IndicesArray.GetValue(j, 1)
            IndicesArray.SetValue(IndicesArray.GetValue(i, 1), j, 1)
            IndicesArray.SetValue(tmp, i, 1)

            tmp = IndicesArray.GetValue(j, 2)
            IndicesArray.SetValue(IndicesArray.GetValue(i, 2), j, 2)
            IndicesArray.SetValue(tmp, i, 2)

            tmp = IndicesArray.GetValue(j, 3)
            IndicesArray.SetValue(IndicesArray.GetValue(i, 3), j, 3)
            IndicesArray.SetValue(tmp, i, 3)

            tmp = ValuesArray.GetValue(j)
            ValuesArray.SetValue(ValuesArray.GetValue(i), j)
            ValuesArray.SetValue(tmp, i)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MainTabControl_SelectedIndexChanged(sender As Object, e As System.EventArgs)
        Try
            ' The tab index also selects the preview collection, so tab order and collection order
            ' must match.
            Dim i As Integer = MainTabControl.SelectedIndex
            Cursor = Cursors.WaitCursor
            Dim TabSel As TabPage = MainTabControl.TabPages(i)
            ' The tab page is hidden while it is refreshed and shown again at the end, so partial
            ' updates are never visible.
            TabSel.Visible = False
            SelectedCollectionIndex = i 'select proper preview for new tab
            Select Case i
                ' Index 2 is the data tab, which redraws its slot list. Index 0 is the config tab,
                ' which re-applies every slot checkbox to its row. Any other tab only updates
                ' SelectedCollectionIndex.
                Case 2 'Data tab
                    RefreshJvtDataSlots()
                Case 0 'config tab
                    JvtSlot_CheckedChanged(JvtSlot1, Nothing)
                    JvtSlot_CheckedChanged(JvtSlot2, Nothing)
                    JvtSlot_CheckedChanged(JvtSlot3, Nothing)
                    JvtSlot_CheckedChanged(JvtSlot4, Nothing)
                    JvtSlot_CheckedChanged(JvtSlot5, Nothing)
                    JvtSlot_CheckedChanged(JvtSlot6, Nothing)
                    JvtSlot_CheckedChanged(JvtSlot7, Nothing)
            End Select
            TabSel.Visible = True
            Cursor = Cursors.Default
        Catch ex As Exception
            TransferError(ex, "MainTab Changed")
        End Try
    End Sub

    Public Sub OnSlotAssignedAlert(sender As valrevexAlert, Value As Object, Index As Integer)
        Try
            Dim NewValue As Boolean = CBool(Value)
            ' The cached flag changes only when the value really differs, and the data tab is
            ' redrawn only if it is the one showing, so repeated identical alerts cost nothing. An
            ' Index outside m_AssignedSlots throws and is reported.
            If m_AssignedSlots(Index) <> NewValue Then
                m_AssignedSlots(Index) = NewValue
                If MainTabControl.SelectedIndex = 2 Then RefreshJvtDataSlots()
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnSlotAssignedAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Sets SONET captions (VT, JIF, superframe). ShowSdh sets the SDH counterparts on the same
    ''' controls, so every caption set here needs a matching one there.
    ''' </summary>
    Private Sub ShowSonet()
        Try
            lblJvtVt.Text = "VT#"
            lblJifTx.Text = "JIF Transmit"
            lblJifRcv.Text = "JIF Receive"
            lblJifRcvOvSec.Text = "JIF Rcv Overflow (sec)"
            lblJif2Lan.Text = "Bridge JIF to LAN"
            lblLan2Jif.Text = "Bridge LAN to JIF"
            TabJvtData.Text = "Show VT"
            grbJvtSel.Text = "JIFport Slot"
            grbJvtData.Text = "VT Superframe"
        Catch
        End Try
    End Sub

    Private Sub ShowSdh()
        Try
            lblJvtVt.Text = "TU#"
            lblJifTx.Text = "TIF Transmit"
            lblJifRcv.Text = "TIF Receive"
            lblJifRcvOvSec.Text = "TIF Rcv Overflow (sec)"
            lblJif2Lan.Text = "Bridge TIF to LAN"
            lblLan2Jif.Text = "Bridge LAN to TIF"
            TabJvtData.Text = "Show TU-11"
            grbJvtSel.Text = "TIFport Slot"
            grbJvtData.Text = "TU-11 Multiframe"
        Catch
        End Try
    End Sub

    Private Sub Rcv_TextChanged(sender As Object, e As System.EventArgs)
        Try
            Dim rcv As valrevexLabel = CType(sender, valrevexLabel)
            ' A disabled or empty receive label keeps its current color. A lone "-" falls back to
            ' the normal control color, and any other text is highlighted in light blue.
            If Not rcv.valrevexDisableText AndAlso rcv.Text <> "" Then
                If rcv.Text <> "-" Then
                    rcv.BackColor = Color.LightSkyBlue
                Else
                    rcv.BackColor = SystemColors.Control
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".Rcv_TextChanged")
        End Try
    End Sub

    Private Sub Status_TextChanged(sender As Object, e As System.EventArgs)
        Try
            Dim sts As valrevexLabel = CType(sender, valrevexLabel)
            ' A disabled status label leaves its row's BER and count fields as they are, which is
            ' how an unchecked slot keeps them disabled.
            If Not sts.valrevexDisableText AndAlso sts.Text <> "" Then
                Dim disableBer As Boolean
                Dim disableFer As Boolean
                ' ValueTag turns the status text into a code. For codes 1 to 3, all four BER and
                ' count fields are disabled. For code 6, only the F fields are disabled. Any other
                ' code re-enables all four. Example: code 6 gives LBer1 enabled and FBer1
                ' disabled. Code 2 disables both.
                Dim v As Integer = sts.ValueTag(sts.Text)
                disableBer = (v > 0) And (v < 4)
                disableFer = (v = 6)
                ' valrevexDpArrayIndex 0 to 6 picks the row for slots 1 to 7. Any other index
                ' changes nothing.
                Select Case sts.valrevexDpArrayIndex
                    Case 0
                        LBer1.valrevexDisableText = disableBer
                        LCnt1.valrevexDisableText = disableBer
                        FBer1.valrevexDisableText = disableBer Or disableFer
                        FCnt1.valrevexDisableText = disableBer Or disableFer
                    Case 1
                        LBer2.valrevexDisableText = disableBer
                        LCnt2.valrevexDisableText = disableBer
                        FBer2.valrevexDisableText = disableBer Or disableFer
                        FCnt2.valrevexDisableText = disableBer Or disableFer
                    Case 2
                        LBer3.valrevexDisableText = disableBer
                        LCnt3.valrevexDisableText = disableBer
                        FBer3.valrevexDisableText = disableBer Or disableFer
                        FCnt3.valrevexDisableText = disableBer Or disableFer
                    Case 3
                        LBer4.valrevexDisableText = disableBer
                        LCnt4.valrevexDisableText = disableBer
                        FBer4.valrevexDisableText = disableBer Or disableFer
                        FCnt4.valrevexDisableText = disableBer Or disableFer
                    Case 4
                        LBer5.valrevexDisableText = disableBer
                        LCnt5.valrevexDisableText = disableBer
                        FBer5.valrevexDisableText = disableBer Or disableFer
                        FCnt5.valrevexDisableText = disableBer Or disableFer
                    Case 5
                        LBer6.valrevexDisableText = disableBer
                        LCnt6.valrevexDisableText = disableBer
                        FBer6.valrevexDisableText = disableBer Or disableFer
                        FCnt6.valrevexDisableText = disableBer Or disableFer
                    Case 6
                        LBer7.valrevexDisableText = disableBer
                        LCnt7.valrevexDisableText = disableBer
                        FBer7.valrevexDisableText = disableBer Or disableFer
                        FCnt7.valrevexDisableText = disableBer Or disableFer
                End Select
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".JvtSlot_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Applies one slot checkbox to its row of fields. valrevexDpArrayIndex 0 to 6 selects slots 1
    ''' to 7, and any other index changes nothing. This is also called directly with e Nothing when
    ''' the config tab is shown.
    ''' </summary>
    Private Sub JvtSlot_CheckedChanged(sender As Object, e As System.EventArgs) Handles JvtSlot1.CheckedChanged, JvtSlot2.CheckedChanged, JvtSlot3.CheckedChanged, JvtSlot4.CheckedChanged, JvtSlot5.CheckedChanged, JvtSlot6.CheckedChanged, JvtSlot7.CheckedChanged
        Try
            Dim JvtSlot As valrevexCheckBox = CType(sender, valrevexCheckBox)
            ' An unchecked slot disables its row. A checked slot enables the main fields, but the
            ' BER and count fields are then decided by Status_TextChanged.
            Dim disable As Boolean = Not JvtSlot.Checked
            Select Case JvtSlot.valrevexDpArrayIndex
                Case 0  'Slot 1
                    Vt1.valrevexDisableText = disable
                    Status1.valrevexDisableText = disable
                    XmtTest1.valrevexDisableText = disable
                    RcvByte1.valrevexDisableText = disable
                    ' Called after the disable flag is set, so the receive label's color is
                    ' recomputed for its new state. A now-disabled label keeps its old color.
                    Rcv_TextChanged(RcvByte1, Nothing)
                    ' Only disabling is forced here. On enable, these fields are left for
                    ' Status_TextChanged to set from the status code.
                    If disable Then
                        LBer1.valrevexDisableText = disable
                        LCnt1.valrevexDisableText = disable
                        FBer1.valrevexDisableText = disable
                        FCnt1.valrevexDisableText = disable
                    End If
                    ' Status must be re-enabled before Status_TextChanged runs, because that
                    ' method skips disabled labels and would otherwise leave the BER fields off.
                    ' Cases 1 to 6 repeat this order for slots 2 to 7.
                    Status1.valrevexDisableText = disable
                    Status_TextChanged(Status1, e)
                Case 1  'Slot 2
                    Vt2.valrevexDisableText = disable
                    Status2.valrevexDisableText = disable
                    XmtTest2.valrevexDisableText = disable
                    RcvByte2.valrevexDisableText = disable
                    Rcv_TextChanged(RcvByte2, Nothing)
                    If disable Then
                        LBer2.valrevexDisableText = disable
                        LCnt2.valrevexDisableText = disable
                        FBer2.valrevexDisableText = disable
                        FCnt2.valrevexDisableText = disable
                    End If
                    Status2.valrevexDisableText = disable
                    Status_TextChanged(Status2, e)
                Case 2  'Slot 3
                    Vt3.valrevexDisableText = disable
                    Status3.valrevexDisableText = disable
                    XmtTest3.valrevexDisableText = disable
                    RcvByte3.valrevexDisableText = disable
                    Rcv_TextChanged(RcvByte3, Nothing)
                    If disable Then
                        LBer3.valrevexDisableText = disable
                        LCnt3.valrevexDisableText = disable
                        FBer3.valrevexDisableText = disable
                        FCnt3.valrevexDisableText = disable
                    End If
                    Status3.valrevexDisableText = disable
                    Status_TextChanged(Status3, e)
                Case 3  'Slot 4
                    Vt4.valrevexDisableText = disable
                    Status4.valrevexDisableText = disable
                    XmtTest4.valrevexDisableText = disable
                    RcvByte4.valrevexDisableText = disable
                    Rcv_TextChanged(RcvByte4, Nothing)
                    If disable Then
                        LBer4.valrevexDisableText = disable
                        LCnt4.valrevexDisableText = disable
                        FBer4.valrevexDisableText = disable
                        FCnt4.valrevexDisableText = disable
                    End If
                    Status4.valrevexDisableText = disable
                    Status_TextChanged(Status4, e)
                Case 4  'Slot 5
                    Vt5.valrevexDisableText = disable
                    Status5.valrevexDisableText = disable
                    XmtTest5.valrevexDisableText = disable
                    RcvByte5.valrevexDisableText = disable
                    Rcv_TextChanged(RcvByte5, Nothing)
                    If disable Then
                        LBer5.valrevexDisableText = disable
                        LCnt5.valrevexDisableText = disable
                        FBer5.valrevexDisableText = disable
                        FCnt5.valrevexDisableText = disable
                    End If
                    Status5.valrevexDisableText = disable
                    Status_TextChanged(Status5, e)
                Case 5  'Slot 6
                    Vt6.valrevexDisableText = disable
                    Status6.valrevexDisableText = disable
                    XmtTest6.valrevexDisableText = disable
                    RcvByte6.valrevexDisableText = disable
                    Rcv_TextChanged(RcvByte6, Nothing)
                    If disable Then
                        LBer6.valrevexDisableText = disable
                        LCnt6.valrevexDisableText = disable
                        FBer6.valrevexDisableText = disable
                        FCnt6.valrevexDisableText = disable
                    End If
                    Status6.valrevexDisableText = disable
                    Status_TextChanged(Status6, e)
                Case 6  'Slot 7
                    Vt7.valrevexDisableText = disable
                    Status7.valrevexDisableText = disable
                    XmtTest7.valrevexDisableText = disable
                    RcvByte7.valrevexDisableText = disable
                    Rcv_TextChanged(RcvByte7, Nothing)
                    If disable Then
                        LBer7.valrevexDisableText = disable
                        LCnt7.valrevexDisableText = disable
                        FBer7.valrevexDisableText = disable
                        FCnt7.valrevexDisableText = disable
                    End If
                    Status7.valrevexDisableText = disable
                    Status_TextChanged(Status7, e)
            End Select

        Catch ex As Exception
            TransferError(ex, Name & ".JvtSlot_CheckedChanged")
        End Try
    End Sub

    Private Sub ReassignCommPathElement(cb As valrevexCheckBox) Handles JvtSlot1.OnCbValueChanged, JvtSlot2.OnCbValueChanged, JvtSlot3.OnCbValueChanged, JvtSlot4.OnCbValueChanged, JvtSlot5.OnCbValueChanged, JvtSlot6.OnCbValueChanged, JvtSlot7.OnCbValueChanged
        Try
            ' Array.IndexOf gives the checkbox's position in SlotCheckboxesArray, or -1 if it is
            ' not in that array, and the value is passed on unchanged.
            ClearPathElement(cb, Array.IndexOf(SlotCheckboxesArray, cb))
        Catch ex As Exception
            TransferError(ex, Name & ".ReassignCommPathElement")
        End Try
    End Sub

    Private Sub Relative_CheckedChanged(sender As Object, e As System.EventArgs)
        Try
            ' Turning the reference on stores each current reading as its baseline, so each label
            ' shows 0 right then. Example: JifTx at 1500 makes JifTxCount 1500 and lbljtx 0. A
            ' later 1520 then shows as 20 through JifTx_TextChanged.
            If Relative.Checked Then
                Dim i As Integer = 0
                If JifTx.Text <> "" Then
                    ' CInt throws on non-numeric text, which skips every later counter and leaves
                    ' the button caption unchanged.
                    i = CInt(JifTx.Text)
                    Me.JifTxCount = i
                    lbljtx.Text = (i - Me.JifTxCount).ToString
                End If
                If JifRx.Text <> "" Then
                    i = CInt(JifRx.Text)
                    Me.JifRxCount = i
                    lbljrx.Text = (i - Me.JifRxCount).ToString
                End If
                If JifRxOv.Text <> "" Then
                    i = CInt(JifRxOv.Text)
                    Me.JifRxOverflow = i
                    lbljrov.Text = (i - Me.JifRxOverflow).ToString
                End If
                If Crc8Es.Text <> "" Then
                    i = CInt(Crc8Es.Text)
                    Me.Crc8EsCount = i
                    Me.lblcrc8.Text = (i - Me.Crc8EsCount).ToString
                End If
                If Out2Lan.Text <> "" Then
                    i = CInt(Out2Lan.Text)
                    Me.Out2LanCount = i
                    Me.lbloplan.Text = (i - Me.Out2LanCount).ToString
                End If
                If Out2LanOv.Text <> "" Then
                    i = CInt(Out2LanOv.Text)
                    Me.Out2LanOverflow = i
                    Me.lblopov.Text = (i - Me.Out2LanOverflow).ToString
                End If
                If InFromLan.Text <> "" Then
                    i = CInt(InFromLan.Text)
                    Me.InFromLanCount = i
                    Me.lbliplan.Text = (i - Me.InFromLanCount).ToString
                End If
                If InFromLanOv.Text <> "" Then
                    i = CInt(InFromLanOv.Text)
                    Me.InFromLanOverflow = i
                    Me.lblipov.Text = (i - Me.InFromLanOverflow).ToString
                End If
                If InputBad.Text <> "" Then
                    i = CInt(InputBad.Text)
                    Me.InFromLanBad = i
                    Me.lblipbad.Text = (i - Me.InFromLanBad).ToString
                End If
                If Bypass.Text <> "" Then
                    i = CInt(Bypass.Text)
                    Me.BypassTxCount = i
                    Me.lbltxbypass.Text = (i - Me.BypassTxCount).ToString
                End If
                If BypassOv.Text <> "" Then
                    i = CInt(BypassOv.Text)
                    Me.BypassTxOverflow = i
                    Me.lbltxbypov.Text = (i - Me.BypassTxOverflow).ToString
                End If
                If MacOv.Text <> "" Then
                    i = CInt(MacOv.Text)
                    Me.MacOverflow = i
                    Me.lblmacaddrov.Text = (i - Me.MacOverflow).ToString
                End If
                If Jif2Lan.Text <> "" Then
                    i = CInt(Jif2Lan.Text)
                    Me.Jif2LanCount = i
                    Me.lblbj2l.Text = (i - Me.Jif2LanCount).ToString
                End If
                If Lan2Jif.Text <> "" Then
                    i = CInt(Lan2Jif.Text)
                    Me.Lan2JifCount = i
                    Me.lblbl2j.Text = (i - Me.Lan2JifCount).ToString
                End If
                Relative.Text = "Zero Reference ON"
            Else
                ' Turning the reference off resets every baseline to 0 and copies the raw readings
                ' into the labels. Counters with empty text keep their previous label.
                Me.JifTxCount = 0
                Me.JifRxCount = 0
                Me.JifRxOverflow = 0
                Me.Crc8EsCount = 0
                Me.Out2LanCount = 0
                Me.Out2LanOverflow = 0
                Me.InFromLanCount = 0
                Me.InFromLanOverflow = 0
                Me.InFromLanBad = 0
                Me.BypassTxCount = 0
                Me.BypassTxOverflow = 0
                Me.MacOverflow = 0
                Me.Jif2LanCount = 0
                Me.Lan2JifCount = 0
                Relative.Text = "Zero Reference OFF"
                If JifTx.Text <> "" Then Me.lbljtx.Text = JifTx.Text
                If JifRx.Text <> "" Then Me.lbljrx.Text = JifRx.Text
                If JifRxOv.Text <> "" Then Me.lbljrov.Text = JifRxOv.Text
                If Crc8Es.Text <> "" Then Me.lblcrc8.Text = Crc8Es.Text
                If Out2Lan.Text <> "" Then Me.lbloplan.Text = Out2Lan.Text
                If Out2LanOv.Text <> "" Then Me.lblopov.Text = Out2LanOv.Text
                If InFromLan.Text <> "" Then Me.lbliplan.Text = InFromLan.Text
                If InFromLanOv.Text <> "" Then Me.lblipov.Text = InFromLanOv.Text
                If InputBad.Text <> "" Then Me.lblipbad.Text = InputBad.Text
                If Bypass.Text <> "" Then Me.lbltxbypass.Text = Bypass.Text
                If BypassOv.Text <> "" Then Me.lbltxbypov.Text = BypassOv.Text
                If MacOv.Text <> "" Then Me.lblmacaddrov.Text = MacOv.Text
                If Jif2Lan.Text <> "" Then Me.lblbj2l.Text = Jif2Lan.Text
                If Lan2Jif.Text <> "" Then Me.lblbl2j.Text = Lan2Jif.Text
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".Relative_CheckedChanged")
        End Try
    End Sub

    Private Sub JifTx_TextChanged(sender As Object, e As System.EventArgs) Handles JifTx.TextChanged
        Try
            Dim cnt As Integer = 0
            ' TryParse leaves the label unchanged on empty or non-numeric text. Otherwise the
            ' shown count is the reading minus the stored baseline, which is 0 while the zero
            ' reference is off.
            Dim success As Boolean = Integer.TryParse(JifTx.Text, cnt)
            If success Then Me.lbljtx.Text = (cnt - Me.JifTxCount).ToString
        Catch
        End Try
    End Sub
End Class 'ETHR
