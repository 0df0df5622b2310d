' When a unit is assigned, the screen clears its slot state, switches its captions between SDH and
' SONET wording, and refreshes the tab that is showing. Configure and Undo let the base class fill
' the parallel index and value arrays, then SortConfig reorders them so rows for the "Assigned"
' datapoint sit at the end. Slot-assignment alerts update m_AssignedSlots and refresh the visible
' tab through the same routines the tab-change handler uses. The PortSlots and SuperGroup combo
' boxes are checked against each other by comma count, and any mismatch is shown in red item text
' and a struck-through bold font. The v and vs label handlers condense seven per-slot labels into
' the Vts and VtStatus summary labels.
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions
Imports VALREVEX.Service.valrevexBaseObjectExtensions

Partial Class JFdm
    Inherits UnitBaseControl


    ''' <summary>
    ''' The setter hides the tabs and clears all per-slot state before it hands the unit to the base
    ''' class, so nothing from the previous unit stays on screen. An exception is reported through
    ''' TransferError, and the Finally block still sets the tabs' visibility.
    ''' </summary>
    <CLSCompliant(False)>
    Protected Overrides Property Unit As IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal Value As IUnit)
            Try
                MainTabControl.Visible = False
                lblUnitName.Text = "Unit loading..."
                ' Array.Clear sets every flag to False and keeps the array's length, so later
                ' indexing by slot still works.
                If Not m_AssignedSlots Is Nothing Then Array.Clear(m_AssignedSlots, 0, m_AssignedSlots.Length)
                jvtDataTable.valrevexGrpIndex = 0
                For j As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
                    VTSlotRadioButtons(j).Checked = False
                Next
                ' Exit Property on a null unit still runs Finally, which leaves MainTabControl
                ' hidden.
                MyBase.Unit = Value

                If Value Is Nothing Then Exit Property

                ' Unit.Sdh decides which caption set ShowSdh or ShowSonet applies, and it also
                ' sets CurrMode to TU or VT.
                If Unit.Sdh Then
                    ShowSdh()
                Else
                    ShowSonet()
                End If

                ' The tab handler is called directly with null arguments so the current tab is
                ' refilled for the new unit; the handler uses neither argument.
                Me.MainTabControl_SelectedIndexChanged(Nothing, Nothing)
            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                ' The tabs become visible again only when a unit was assigned, even if loading
                ' threw.
                MainTabControl.Visible = Not (Value Is Nothing)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The base class fills the arrays first. SortConfig then reorders them in place, and because
    ''' they are passed ByRef the caller gets the new order. Any exception here is reported through
    ''' TransferError.
    ''' </summary>
    Protected Overrides Sub Configure(ByVal BothSides As Boolean, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try
            MyBase.Configure(BothSides, IndicesArray, ValuesArray)
            SortConfig(IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Name & ".Configure")
        End Try
    End Sub
    ''' <summary>
    ''' Undo follows the same pattern as Configure: the base restores the arrays, SortConfig
    ''' reorders them in place, and any exception is reported under this method's name.
    ''' </summary>
    Protected Overrides Sub Undo(ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try
            MyBase.Undo(IndicesArray, ValuesArray)
            SortConfig(IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Name & ".Undo")
        End Try
    End Sub

    ''' <summary>
    ''' A confirmation is needed only for location edits. A Rack edit counts only when UnitIsLocal
    ''' is False, while Shelf or Slot edits always count. OK sets UpdatePhysLocation and leaves
    ''' Cancel alone. Cancel sets Cancel and clears UpdatePhysLocation. When nothing was edited,
    ''' both flags keep the values the caller passed in.
    ''' </summary>
    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            ' The plain And evaluates both Rack.IsEdited and UnitIsLocal, but the result depends
            ' only on the combination described above.
            If ((UnitIsLocal = False And Rack.IsEdited) _
               OrElse Shelf.IsEdited _
               OrElse Slot.IsEdited) Then
                Dim msg As String = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                msg &= "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                msg &= "You will not be able to Undo last changes. Proceed?"
                If MsgBox(Prompt:=msg, Buttons:=(MsgBoxStyle.Exclamation Or MsgBoxStyle.OkCancel), Title:="Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If
        Catch ex As Exception
            ' On any exception both ByRef flags are forced to False, whatever the dialog had set.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub
    ''' <summary>
    ''' IndicesArray is two-dimensional, with column 2 holding a datapoint index, and ValuesArray
    ''' holds one value per row. After sorting, the order is: other rows, then "Assigned" rows whose
    ''' value is "-", then "Assigned" rows with any other value. Example: [A(Assigned,"5"),
    ''' B(other), C(Assigned,"-")]. Pass one swaps A to the end, giving [C,B,A], and stops after B.
    ''' Pass two swaps C to index 1, giving [B,C,A]. Because the sort works by swapping, order
    ''' within a group is not kept. Arrays are reference types, so the caller sees the new order
    ''' even though they are passed ByVal.
    ''' </summary>
    Private Sub SortConfig(ByVal IndicesArray As Array, ByVal ValuesArray As Array)
        Try
            If IndicesArray Is Nothing OrElse ValuesArray Is Nothing Then Exit Sub

            ' Rows are matched by comparing column 2 against this index, not by name.
            Dim desiredassigned As Integer = Unit.DatapointIndexByName(0, "Assigned")
            Dim j, k, i As Integer

            ' j marks the last row not yet moved to the tail, and it starts at the last row.
            j = IndicesArray.GetUpperBound(0)
            ' The scan stops where the tail of moved rows begins, and a row swapped in is checked
            ' again before moving on.
            i = IndicesArray.GetLowerBound(0)
            Do While i <= j
                If (CInt(IndicesArray.GetValue(i, 2)) = desiredassigned AndAlso ValuesArray.GetValue(i).ToString <> "-") Then
                    SwapValues(i, j, IndicesArray, ValuesArray)
                    j -= 1
                Else
                    i += 1
                End If
            Loop
            ' The second pass reuses j, so it only scans rows the first pass left in front and
            ' places the "-" rows just ahead of the tail from pass one.
            k = IndicesArray.GetLowerBound(0)
            Do While k <= j
                If CInt(IndicesArray.GetValue(k, 2)) = desiredassigned AndAlso ValuesArray.GetValue(k).ToString = "-" Then
                    SwapValues(k, j, IndicesArray, ValuesArray)
                    j -= 1
                Else
                    k += 1
                End If
            Loop

        Catch ex As Exception
            ' If an exception occurs partway through, the arrays stay partly reordered.
            TransferError(ex, Name & ".SortConfig")
        End Try
    End Sub
    ''' <summary>
    ''' Only columns 0 through 3 of the index rows are exchanged, together with the matching
    ''' ValuesArray entry. When i equals j, each swap writes the same value back.
    ''' </summary>
    Private Sub SwapValues(ByVal i As Integer, ByVal j As Integer, ByRef IndicesArray As Array, ByRef ValuesArray As Array)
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

    ''' <summary>
    ''' Value is converted with CBool, and the screen reacts only when the flag for Index actually
    ''' changes. Tab 3 rebuilds the data slots, and tab 2 updates only that slot's status row. On
    ''' other tabs only the stored flag changes, and the tab-change handler applies it later.
    ''' </summary>
    Sub OnSlotAssignedAlert(ByVal sender As valrevexObjects.valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim temp As Boolean = CBool(Value)
            If m_AssignedSlots(Index) <> temp Then
                m_AssignedSlots(Index) = temp
                Select Case MainTabControl.SelectedIndex
                    Case 3
                        RefreshJvtDataSlots()
                    Case 2
                        UpdateVTStatusView(Index)
                    Case Else
                End Select
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnSlotAssignedAlert")
        End Try
    End Sub

#Region " Event Handlers"
    ''' <summary>
    ''' The selected page is hidden and the wait cursor shown while it refreshes. The Catch restores
    ''' both before reporting, so the page is not left invisible.
    ''' </summary>
    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim t As TabPage = Nothing
        Try
            Dim j As Integer = MainTabControl.SelectedIndex
            Cursor = Cursors.WaitCursor
            t = MainTabControl.TabPages(j)
            t.Visible = False
            ' SelectedCollectionIndex follows the tab index one to one.
            SelectedCollectionIndex = j
            Select Case j
                Case 3
                    RefreshJvtDataSlots()
                Case 2
                    ' Indices 0 through 6 are the seven status rows that UpdateVTStatusView
                    ' handles.
                    For i As Integer = 0 To 6
                        UpdateVTStatusView(i)
                    Next
                Case 0
                    ' The mismatch check is skipped while either combo box list is open.
                    ' Slots_Changed and SuperGroup_TextChanged use the same guard.
                    If Not PortSlots.DroppedDown And Not SuperGroup.DroppedDown Then CheckMismatch()
                Case Else
            End Select
            t.Visible = True
            Cursor = Cursors.Default
        Catch ex As Exception
            If t IsNot Nothing Then t.Visible = True
            Cursor = Cursors.Default
            TransferError(ex, "MainTab Changed")
        End Try
    End Sub

    ''' <summary>
    ''' Only captions and CurrMode change here; no data is reloaded.
    ''' </summary>
    Private Sub ShowSonet()
        lblVts.Text = "VT#"
        CurrMode = Mode.VT
        lblJvtSlots.Text = "JIFport Slots"
        TabJvtStatus.Text = "VT Status"
        grbSlotData.Text = "VT Status"
        lblVt.Text = "VT#"
        TabJvtData.Text = "Show VT"
        grbJvtSel.Text = "JIFport Slot"
        grbJvtData.Text = "VT Superframe"
        lblV5.Text = "V5 = Start of VT-SPE"
    End Sub

    Private Sub ShowSdh()
        lblVts.Text = "TU-1#"
        CurrMode = Mode.TU
        lblJvtSlots.Text = "TIFport Slots"
        TabJvtStatus.Text = "TU-11 Status"
        grbSlotData.Text = "TU-11 Status"
        lblVt.Text = "TU-1#"
        TabJvtData.Text = "Show TU-11"
        grbJvtSel.Text = "TIFport slot"
        grbJvtData.Text = "TU-11 Multiframe"
        lblV5.Text = "V5 = Start of VC-11"
    End Sub

    ''' <summary>
    ''' This colours a receive-byte label only when it is enabled and has text: "-" gives the system
    ''' control colour, and any other text gives light sky blue. A disabled or empty label keeps its
    ''' current colour. UpdateVTStatusView calls this handler directly with a null event argument,
    ''' which it does not use.
    ''' </summary>
    Private Sub RcvTestByte_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim label As valrevexLabel = CType(sender, valrevexLabel)
            If Not label.valrevexDisableText AndAlso label.Text <> "" Then
                If Not label.Text = "-" Then
                    label.BackColor = Color.LightSkyBlue
                Else
                    label.BackColor = SystemColors.Control
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".RcvTestByte1_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Each SuperGroup item is drawn black when it agrees with the comma count of PortSlots, and
    ''' red when it does not. It uses the same rules as CheckMismatch. Example: PortSlots "1, 2, 3"
    ''' has two commas, so items 0 and 1 are red and items 2 to 10 are black. Items above 10 keep
    ''' the black brush.
    ''' </summary>
    Private Sub SuperGroup_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles SuperGroup.DrawItem

        Try
            Dim flag As Integer = (-2)
            Dim brush As Brush
            ' If either combo box is empty, the item is not drawn at all.
            If PortSlots.Text = "" Then Exit Sub
            If SuperGroup.Text = "" Then Exit Sub
            Select Case PortSlots.Text
                Case "-", ""
                    flag = (-2)
                Case Else
                    ' CountCommas returns the number of commas, which is one less than the number
                    ' of entries in the list.
                    flag = CountCommas(PortSlots.Text)
            End Select

            brush = Brushes.Black

            Select Case e.Index
                Case 0
                    If flag = (-2) Or flag = 1 Then
                        brush = Brushes.Black
                    Else
                        brush = Brushes.Red
                    End If
                Case 1
                    If flag = (-2) Or flag = 3 Then
                        brush = Brushes.Black
                    Else
                        brush = Brushes.Red
                    End If
                Case 2, 3, 4, 5, 6, 7, 8, 9, 10
                    If flag = (-2) Or flag = 2 Or flag = 3 Then
                        brush = Brushes.Black
                    Else
                        brush = Brushes.Red
                    End If
            End Select
            e.DrawBackground()
            e.Graphics.DrawString(SuperGroup.Items(e.Index).ToString, e.Font, brush, New RectangleF(e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height))
            e.DrawFocusRectangle()
        Catch
            ' An index of -1, which Windows Forms can pass when there is no item, makes Items
            ' throw, and the Catch ends the draw quietly.
            Return
        End Try
    End Sub
    ''' <summary>
    ''' The colour of each PortSlots item depends on the selected SuperGroup index. Item 0 is always
    ''' black. Items 1 to 6 are black only when index 0 is selected. Items 7 to 11 are black only
    ''' for an index above 1. Items 12 and above are black for any index above 0.
    ''' </summary>
    Private Sub PortSlots_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles PortSlots.DrawItem

        Try
            Dim index As Integer
            Dim brush As Brush
            If PortSlots.Text = "" Then Exit Sub
            If SuperGroup.Text = "" Then Exit Sub
            index = SuperGroup.SelectedIndex
            Select Case e.Index
                Case 0
                    brush = Brushes.Black
                Case Is < 7
                    If index = 0 Then
                        brush = Brushes.Black
                    Else
                        brush = Brushes.Red
                    End If
                Case Is < 12
                    If index > 1 Then
                        brush = Brushes.Black
                    Else
                        brush = Brushes.Red
                    End If
                Case Else
                    If index > 0 Then
                        brush = Brushes.Black
                    Else
                        brush = Brushes.Red
                    End If
            End Select

            e.DrawBackground()

            e.Graphics.DrawString(PortSlots.Items(e.Index).ToString, e.Font, brush, New RectangleF(e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height))
            e.DrawFocusRectangle()
        Catch
            Return
        End Try
    End Sub

    ''' <summary>
    ''' For each slot digit 1 to 7, the text is searched for that character. Each v and vs label
    ''' pair is given valrevexDisableText True when its digit is absent, which is what the enabled
    ''' array holds. For example, "-" sets the flag on all seven pairs.
    ''' </summary>
    Private Sub Slots_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles PortSlots.TextChanged
        Try
            If PortSlots.Text = "" Then Exit Sub

            Dim enabled(7) As Boolean

            enabled(1) = (PortSlots.Text.IndexOf("1") < 0)
            enabled(2) = (PortSlots.Text.IndexOf("2") < 0)
            enabled(3) = (PortSlots.Text.IndexOf("3") < 0)
            enabled(4) = (PortSlots.Text.IndexOf("4") < 0)
            enabled(5) = (PortSlots.Text.IndexOf("5") < 0)
            enabled(6) = (PortSlots.Text.IndexOf("6") < 0)
            enabled(7) = (PortSlots.Text.IndexOf("7") < 0)

            v1.valrevexDisableText = enabled(1)
            vs1.valrevexDisableText = enabled(1)
            v2.valrevexDisableText = enabled(2)
            vs2.valrevexDisableText = enabled(2)
            v3.valrevexDisableText = enabled(3)
            vs3.valrevexDisableText = enabled(3)
            v4.valrevexDisableText = enabled(4)
            vs4.valrevexDisableText = enabled(4)
            v5.valrevexDisableText = enabled(5)
            vs5.valrevexDisableText = enabled(5)
            v6.valrevexDisableText = enabled(6)
            vs6.valrevexDisableText = enabled(6)
            v7.valrevexDisableText = enabled(7)
            vs7.valrevexDisableText = enabled(7)

            If Not PortSlots.DroppedDown And Not SuperGroup.DroppedDown Then CheckMismatch()

        Catch
            Return
        End Try
    End Sub

    ''' <summary>
    ''' A text change re-runs the mismatch check only when neither list is dropped down, so it is
    ''' not checked while the user is still choosing.
    ''' </summary>
    Private Sub SuperGroup_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SuperGroup.TextChanged
        Try
            If Not PortSlots.DroppedDown And Not SuperGroup.DroppedDown Then CheckMismatch()
        Catch
            Return
        End Try
    End Sub

    ''' <summary>
    ''' This applies the same rules as SuperGroup_DrawItem, but to the selected SuperGroup index.
    ''' "-" always counts as a match. A selected index of -1 or above 10 leaves the fonts unchanged.
    ''' </summary>
    Private Sub CheckMismatch()
        Try
            Dim flag As Integer = (-2)
            If PortSlots.Text = "" Then Exit Sub
            If SuperGroup.Text = "" Then Exit Sub

            If PortSlots.Text = "-" OrElse PortSlots.Text = "" Then
                flag = (-2)
            Else
                flag = CountCommas(PortSlots.Text)
            End If

            Select Case SuperGroup.SelectedIndex
                Case 0
                    If flag = (-2) Or flag = 1 Then
                        ShowMatch(True)
                    Else
                        ShowMatch(False)
                    End If
                Case 1
                    If flag = (-2) Or flag = 3 Then
                        ShowMatch(True)
                    Else
                        ShowMatch(False)
                    End If
                Case 2, 3, 4, 5, 6, 7, 8, 9, 10
                    If flag = (-2) Or flag = 2 Or flag = 3 Then
                        ShowMatch(True)
                    Else
                        ShowMatch(False)
                    End If
            End Select
        Catch
            Return
        End Try

    End Sub

    ''' <summary>
    ''' The count starts at -1 and the result adds one, so the value returned is the number of
    ''' commas. Example: "1, 3, 5" counts -1, 0, 1, and 1 + 1 gives 2. An empty string gives 0, and
    ''' a null string throws inside the Try, which also returns 0.
    ''' </summary>
    Private Function CountCommas(ByVal mystring As String) As Integer
        Try
            Dim count As Integer = (-1)
            Dim i As Integer
            For i = 0 To (mystring.Length - 1)
                If mystring.Chars(i) = "," Then
                    count += 1
                End If
            Next
            CountCommas = CType((count + 1), Integer)
        Catch
            CountCommas = 0
        End Try
    End Function

    ''' <summary>
    ''' A new Font is built from the current one with only the style changed. A match restores
    ''' Regular, and a mismatch sets Strikeout and Bold together.
    ''' </summary>
    Private Sub ShowMatch(ByVal match As Boolean)
        Try
            If match Then
                SuperGroup.Font = New Font(SuperGroup.Font, FontStyle.Regular)
                PortSlots.Font = New Font(PortSlots.Font, FontStyle.Regular)
            Else
                SuperGroup.Font = New Font(SuperGroup.Font, (FontStyle.Strikeout Or FontStyle.Bold))
                PortSlots.Font = New Font(PortSlots.Font, (FontStyle.Strikeout Or FontStyle.Bold))
            End If
        Catch
            Return
        End Try
    End Sub

    ''' <summary>
    ''' The seven v labels are joined with ", ", and then every "-" entry is removed. Example: "1,
    ''' -, 3, -, -, -, -" becomes "1, 3". A leading dash, as in "-, 2", is removed by the second
    ''' loop, which gives "2". If all seven are "-", Vts shows a single "-".
    ''' </summary>
    Private Sub vt_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles v1.TextChanged, v2.TextChanged, v3.TextChanged, v4.TextChanged, v5.TextChanged, v6.TextChanged, v7.TextChanged
        Try
            Dim test As String
            If Unit Is Nothing Then Exit Sub

            test = v1.Text & ", " & v2.Text & ", " & v3.Text
            test &= ", " & v4.Text & ", " & v5.Text & ", " & v6.Text
            test &= ", " & v7.Text

            Do While test.IndexOf(", -") > (-1)
                test = test.Replace(", -", "")
            Loop
            Do While test.IndexOf("-, ") > (-1)
                test = test.Replace("-, ", "")
            Loop
            Vts.Text = test

        Catch ex As Exception
            TransferError(ex, Name & ".vt_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' VtStatus shows the most severe of the seven vs labels, ranked by keyword: AIS 6, "ointer" 5,
    ''' BER 4, V5 3, RDI 2, OK 1. Because x only rises, a later label replaces y only when its rank
    ''' is strictly higher. Example: vs2 "RDI" and vs5 "BER" give x 4, with vs5's text on red. If no
    ''' keyword matches, vs1's text and colour are copied. Rank 1 is lime, 2 is yellow, and 3 to 6
    ''' are red.
    ''' </summary>
    Private Sub vs_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vs1.TextChanged, vs2.TextChanged, vs3.TextChanged, vs4.TextChanged, vs5.TextChanged, vs6.TextChanged, vs7.TextChanged
        Try
            Dim test(7) As String
            Dim x As Integer
            Dim y As String

            test(1) = vs1.Text
            test(2) = vs2.Text
            test(3) = vs3.Text
            test(4) = vs4.Text
            test(5) = vs5.Text
            test(6) = vs6.Text
            test(7) = vs7.Text

            x = 0
            y = ""

            For i As Integer = 1 To 7
                If test(i).IndexOf("AIS") > (-1) And x < 6 Then
                    x = 6
                    y = test(i)
                End If
                If test(i).IndexOf("ointer") > (-1) And x < 5 Then
                    x = 5
                    y = test(i)
                End If
                If test(i).IndexOf("BER") > (-1) And x < 4 Then
                    x = 4
                    y = test(i)
                End If
                If test(i).IndexOf("V5") > (-1) And x < 3 Then
                    x = 3
                    y = test(i)
                End If
                If test(i).IndexOf("RDI") > (-1) And x < 2 Then
                    x = 2
                    y = test(i)
                End If
                If test(i).IndexOf("OK") > (-1) And x < 1 Then
                    x = 1
                    y = test(i)
                End If
            Next

            Select Case x
                Case 0
                    VtStatus.Text = vs1.Text
                    VtStatus.BackColor = vs1.BackColor
                Case 1
                    VtStatus.Text = y
                    VtStatus.BackColor = Color.Lime
                Case 2
                    VtStatus.Text = y
                    VtStatus.BackColor = Color.Yellow
                Case 3
                    VtStatus.Text = y
                    VtStatus.BackColor = Color.Red
                Case 4
                    VtStatus.Text = y
                    VtStatus.BackColor = Color.Red
                Case 5
                    VtStatus.Text = y
                    VtStatus.BackColor = Color.Red
                Case 6
                    VtStatus.Text = y
                    VtStatus.BackColor = Color.Red
            End Select

        Catch ex As Exception
            TransferError(ex, Name & ".vs_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' The eight labels in row index+1 are disabled when that slot is not assigned. Then the
    ''' receive-byte colour is applied again, because RcvTestByte_TextChanged skips disabled labels.
    ''' Indices outside 0 to 6 do nothing, and any exception is discarded without a report.
    ''' </summary>
    Private Sub UpdateVTStatusView(ByVal index As Integer)
        Try
            Dim temp As Boolean = Not m_AssignedSlots(index)
            Select Case index
                Case 0
                    VtStatus1.valrevexDisableText = temp
                    Vt1.valrevexDisableText = temp
                    XmtByte1.valrevexDisableText = temp
                    RcvByte1.valrevexDisableText = temp
                    LocBer1.valrevexDisableText = temp
                    LocCount1.valrevexDisableText = temp
                    FarBer1.valrevexDisableText = temp
                    FarCount1.valrevexDisableText = temp
                    RcvTestByte_TextChanged(RcvByte1, Nothing)
                Case 1
                    VtStatus2.valrevexDisableText = temp
                    Vt2.valrevexDisableText = temp
                    XmtByte2.valrevexDisableText = temp
                    RcvByte2.valrevexDisableText = temp
                    LocBer2.valrevexDisableText = temp
                    LocCount2.valrevexDisableText = temp
                    FarBer2.valrevexDisableText = temp
                    FarCount2.valrevexDisableText = temp
                    RcvTestByte_TextChanged(RcvByte2, Nothing)
                Case 2
                    VtStatus3.valrevexDisableText = temp
                    Vt3.valrevexDisableText = temp
                    XmtByte3.valrevexDisableText = temp
                    RcvByte3.valrevexDisableText = temp
                    LocBer3.valrevexDisableText = temp
                    LocCount3.valrevexDisableText = temp
                    FarBer3.valrevexDisableText = temp
                    FarCount3.valrevexDisableText = temp
                    RcvTestByte_TextChanged(RcvByte3, Nothing)
                Case 3
                    VtStatus4.valrevexDisableText = temp
                    Vt4.valrevexDisableText = temp
                    XmtByte4.valrevexDisableText = temp
                    RcvByte4.valrevexDisableText = temp
                    LocBer4.valrevexDisableText = temp
                    LocCount4.valrevexDisableText = temp
                    FarBer4.valrevexDisableText = temp
                    FarCount4.valrevexDisableText = temp
                    RcvTestByte_TextChanged(RcvByte4, Nothing)
                Case 4
                    VtStatus5.valrevexDisableText = temp
                    Vt5.valrevexDisableText = temp
                    XmtByte5.valrevexDisableText = temp
                    RcvByte5.valrevexDisableText = temp
                    LocBer5.valrevexDisableText = temp
                    LocCount5.valrevexDisableText = temp
                    FarBer5.valrevexDisableText = temp
                    FarCount5.valrevexDisableText = temp
                    RcvTestByte_TextChanged(RcvByte5, Nothing)
                Case 5
                    VtStatus6.valrevexDisableText = temp
                    Vt6.valrevexDisableText = temp
                    XmtByte6.valrevexDisableText = temp
                    RcvByte6.valrevexDisableText = temp
                    LocBer6.valrevexDisableText = temp
                    LocCount6.valrevexDisableText = temp
                    FarBer6.valrevexDisableText = temp
                    FarCount6.valrevexDisableText = temp
                    RcvTestByte_TextChanged(RcvByte6, Nothing)
                Case 6
                    VtStatus7.valrevexDisableText = temp
                    Vt7.valrevexDisableText = temp
                    XmtByte7.valrevexDisableText = temp
                    RcvByte7.valrevexDisableText = temp
                    LocBer7.valrevexDisableText = temp
                    LocCount7.valrevexDisableText = temp
                    FarBer7.valrevexDisableText = temp
                    FarCount7.valrevexDisableText = temp
                    RcvTestByte_TextChanged(RcvByte7, Nothing)
            End Select
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Only Jvt1's check change is handled here. It passes the button and the value 3 to
    ''' RefreshJvtDataTable unchanged, and reports errors under the name JvtS_CheckedChanged.
    ''' </summary>
    Private Sub Jvt1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Jvt1.CheckedChanged
        Try
            RefreshJvtDataTable(Jvt1, 3)
        Catch ex As Exception
            TransferError(ex, Name & ".JvtS_CheckedChanged")
        End Try
    End Sub
#End Region
End Class
