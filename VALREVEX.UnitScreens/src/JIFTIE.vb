' Shows one unit's S, R and Q slots on two tabs. Tab 0 holds per-slot settings whose fields enable
' or disable one another. Tab 1 holds a data table for whichever slot's radio button is chosen.
' The constructor registers tab 0's nested controls in group 0, the data table in group 1, and
' alerts that fill m_AssignedSlots. RefreshJvtDataSlots reads m_AssignedSlots to decide which
' radio buttons are usable. Setting Unit clears this state and refreshes the selected tab, and
' Configure and Undo reorder their index/value arrays so JvtSlot rows come last.
Imports VALREVEX.Service.Extensions

''' <summary>
''' User control to display JIF-Tie output unit.
''' </summary>
Partial Public Class JIFTIE

    ''' <summary>
    ''' Choices for the slot combo boxes: index 0 is "-" (no slot) and indices 1 to 7 are "Slot #1"
    ''' to "Slot #7". The dropdown handlers filter this list so a slot taken by one combo box is not
    ''' offered by the others.
    ''' </summary>
    Private ValidSlotsArray(7) As String
    ''' <summary>
    ''' Holds SlotS, SlotR and SlotQ at positions 0, 1 and 2. ReassignCommPathElement passes a
    ''' combo's position here as its index, so the order must match the S=0, R=1, Q=2 numbering used
    ''' by the alerts and m_AssignedSlots.
    ''' </summary>
    Private SlotComboboxesArray(2) As valrevexComboBox

    ''' <summary>
    ''' JvtS, JvtR and JvtQ in the same S, R, Q order. They are stored only when the tab control has
    ''' a second page, yet the Unit setter and RefreshJvtDataSlots loop over them.
    ''' </summary>
    Private VTSlotRadioButtons(2) As RadioButton
    ''' <summary>
    ''' -1 when no radio button is chosen, otherwise 0 to 2 for S, R or Q. Written by
    ''' RefreshJvtDataSlots and RefreshJvtDataTable.
    ''' </summary>
    Private m_VTSlotCheckedIndex As Integer = -1


#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        ValidSlotsArray(0) = "-"
        For i As Integer = 1 To 7
            ValidSlotsArray(i) = "Slot #" & i
        Next

        SlotComboboxesArray(0) = SlotS
        SlotComboboxesArray(1) = SlotR
        SlotComboboxesArray(2) = SlotQ

        ' One data-point collection per tab page; the group number n used below equals the tab
        ' index.
        SetCollectionsNumber(MainTabControl.TabPages.Count)

        ' Add dynamic alert for each jvt slot. GrIndex (0 - for S slot; 1 - for R slot; 2 for Q slot)
        For i As Integer = 0 To 2
            ' Each slot index gets two "JvtSlotAssigned" alerts, one in group 0 and one in group
            ' 1, both calling OnSlotAssignedAlert. That handler ignores a report equal to the
            ' value it already stored.
            AddDpControl(New valrevexAlert(1, "JvtSlotAssigned", i, AddressOf OnSlotAssignedAlert), 0)
            AddDpControl(New valrevexAlert(5, "JvtSlotAssigned", i, AddressOf OnSlotAssignedAlert), 1)

        Next

        Dim n As Integer = 0
        ' On tab 0 it registers controls two levels below the page (the controls inside each
        ' container on the page), not the containers. On tab 1 it registers only jvtDataTable.
        For Each tp As TabPage In MainTabControl.TabPages
            If n = 0 Then
                For Each ctrl As Control In tp.Controls 'tab control
                    For Each ctrl2 As Control In ctrl.Controls 'group Controls
                        AddDpControl(ctrl2, n)
                    Next
                Next
                ' Group index for valrevexJvtData component - n index for MainTab controls. should be similar
            ElseIf n = 1 Then
                AddDpControl(jvtDataTable, n)
                VTSlotRadioButtons(0) = JvtS
                VTSlotRadioButtons(1) = JvtR
                VTSlotRadioButtons(2) = JvtQ
            End If
            n += 1
        Next

        ' The Unit setter also calls this handler directly with Nothing arguments, so the handler
        ' must not depend on sender or e.
        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
    End Sub

#End Region


    <CLSCompliant(False)>
    Protected Overrides Property Unit As Global.VALREVEX.Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(value As Global.VALREVEX.Service.Data.IUnit)
            ' The tabs stay hidden while state is reset. Finally runs even after Exit Property, so
            ' a null unit leaves them hidden.
            Try
                MainTabControl.Visible = False

                lblUnitName.Text = "Unit loading..."

                ' Clears every slot to False, so no radio button can be enabled until the new
                ' unit's alerts report assignments.
                If m_AssignedSlots IsNot Nothing Then
                    Array.Clear(m_AssignedSlots, 0, m_AssignedSlots.Length)
                End If

                ' Resets the table's group. RefreshJvtDataTable later sets it to 2, 3 or 4 when a
                ' radio button is chosen on tab 1.
                jvtDataTable.valrevexGrpIndex = 0

                ' Unchecking a button fires its CheckedChanged handler, which runs
                ' RefreshJvtDataTable and sets m_VTSlotCheckedIndex back to -1.
                For j As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
                    VTSlotRadioButtons(j).Checked = False
                Next

                MyBase.Unit = value

                If value Is Nothing Then Exit Property

                ' Refreshes whichever tab is selected, exactly as if the user had just selected
                ' it.
                MainTabControl_SelectedIndexChanged(Nothing, Nothing)
            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                MainTabControl.Visible = (value IsNot Nothing)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' SortConfig runs after the base call and reorders, in place, whatever arrays the base call
    ''' left in IndicesArray and ValuesArray.
    ''' </summary>
    Protected Overrides Sub Configure(BothSides As Boolean, ByRef IndicesArray As Array, ByRef ValuesArray As Array)
        Try
            MyBase.Configure(BothSides:=BothSides, IndicesArray:=IndicesArray, ValuesArray:=ValuesArray)
            SortConfig(IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Configure")
        End Try
    End Sub

    ''' <summary>
    ''' Reorders the arrays after the base call, the same way as Configure.
    ''' </summary>
    Protected Overrides Sub Undo(ByRef IndicesArray As Array, ByRef ValuesArray As Array)
        Try
            MyBase.Undo(IndicesArray:=IndicesArray, ValuesArray:=ValuesArray)
            SortConfig(IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Undo")
        End Try
    End Sub

    ''' <summary>
    ''' An OK answer sets UpdatePhysLocation. Cancel sets Cancel and clears UpdatePhysLocation. If
    ''' anything throws, both flags end up False, so the change is neither cancelled nor flagged as
    ''' a location update.
    ''' </summary>
    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            ' And binds tighter than OrElse. The prompt therefore shows when Shelf or Slot is
            ' edited, or when Rack is edited on a unit that is not local.
            If Not UnitIsLocal And Rack.IsEdited OrElse Shelf.IsEdited OrElse Slot.IsEdited Then
                Dim str As String = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                str &= "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                str &= "You will not be able to Undo last changes. Proceed?"
                If MsgBox(str, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkCancel, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If
        Catch
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

    ''' <summary>
    ''' Two partitioning passes move rows into this order: non-JvtSlot rows first, then JvtSlot rows
    ''' whose value is "-", then JvtSlot rows holding a slot. Rows A, JvtSlot "Slot #2", JvtSlot
    ''' "-", B become A, B, "-", "Slot #2". The order within each moved group is not preserved. Both
    ''' arrays are reordered in place, so the caller's objects change.
    ''' </summary>
    Private Sub SortConfig(IndicesArray As Array, ValuesArray As Array)
        Try
            If IndicesArray Is Nothing OrElse ValuesArray Is Nothing Then Exit Sub

            ' Index of the JvtSlot data point in group 0, compared against column 2 of each
            ' IndicesArray row.
            Dim bJvtSLot As Integer = Unit.DatapointIndexByName(0, "JvtSlot")
            Dim lIndex As Integer = IndicesArray.GetUpperBound(0)
            Dim i As Integer = IndicesArray.GetLowerBound(0)
            ' Pass one swaps each JvtSlot row whose value is not "-" to the end and shrinks the
            ' range. i is not advanced after a swap, so the row brought in is checked too.
            Do While i <= lIndex
                If CInt(IndicesArray.GetValue(i, 2)) = bJvtSLot AndAlso ValuesArray.GetValue(i).ToString <> "-" Then
                    SwapValues(i, lIndex, IndicesArray, ValuesArray)
                    lIndex -= 1
                Else
                    i += 1
                End If
            Loop
            ' Pass two works only inside the range pass one left, so cleared JvtSlot rows land
            ' just before the assigned ones.
            i = IndicesArray.GetLowerBound(0)
            Do While i <= lIndex
                If CInt(IndicesArray.GetValue(i, 2)) = bJvtSLot AndAlso ValuesArray.GetValue(i).ToString = "-" Then
                    SwapValues(i, lIndex, IndicesArray, ValuesArray)
                    lIndex -= 1
                Else
                    i += 1
                End If
            Loop
        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".SortConfig")
        End Try
    End Sub

    ''' <summary>
    ''' Swaps rows i and j across IndicesArray columns 0 to 3 and the matching ValuesArray elements,
    ''' keeping each index row paired with its value. When i equals j, nothing changes. It requires
    ''' IndicesArray to have at least four columns.
    ''' </summary>
    Private Sub SwapValues(i As Integer, j As Integer, ByRef IndicesArray As Array, ByRef ValuesArray As Array)
        Dim tmpValue As Object = IndicesArray.GetValue(j, 0)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 0), j, 0)
        IndicesArray.SetValue(tmpValue, i, 0)

        tmpValue = IndicesArray.GetValue(j, 1)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 1), j, 1)
        IndicesArray.SetValue(tmpValue, i, 1)

        tmpValue = IndicesArray.GetValue(j, 2)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 2), j, 2)
        IndicesArray.SetValue(tmpValue, i, 2)

        tmpValue = IndicesArray.GetValue(j, 3)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 3), j, 3)
        IndicesArray.SetValue(tmpValue, i, 3)

        tmpValue = ValuesArray.GetValue(j)
        ValuesArray.SetValue(ValuesArray.GetValue(i), j)
        ValuesArray.SetValue(tmpValue, i)
    End Sub

#Region " Main Tab Index changed/Current Tabpage collection refrresh"
    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim iIndex As Integer = MainTabControl.SelectedIndex
            Dim CurrentTab As TabPage
            Me.Cursor = Cursors.WaitCursor
            ' The page is hidden while its controls are updated and shown again at the end.
            CurrentTab = MainTabControl.TabPages(iIndex)
            CurrentTab.Visible = False

            ' The collection index follows the tab index, matching the group numbering set up in
            ' the constructor.
            Me.SelectedCollectionIndex = iIndex

            Select Case iIndex
                Case 1
                    RefreshJvtDataSlots()
                Case 0
                    ' Errors while rebuilding the slot lists are swallowed so that the Rcv and
                    ' Status updates below still run.
                    Try
                        SlotS_DropDown(Nothing, Nothing)
                        SlotR_DropDown(Nothing, Nothing)
                        SlotQ_DropDown(Nothing, Nothing)
                    Catch
                    End Try

                    ' Rcv_TextChanged casts sender to the label, so each label is passed
                    ' explicitly.
                    Rcv_TextChanged(RcvS, Nothing)
                    Rcv_TextChanged(RcvR, Nothing)
                    Rcv_TextChanged(RcvQ, Nothing)

                    ' The Status handlers read their own controls and ignore their arguments.
                    StatusS_TextChanged(Nothing, Nothing)
                    StatusR_TextChanged(Nothing, Nothing)
                    StatusQ_TextChanged(Nothing, Nothing)
            End Select

            CurrentTab.Visible = True
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            TransferError(ex, "MainTab Changed")
        End Try
    End Sub
#End Region

#Region " valrevexAlerts "

    ''' <summary>
    ''' Records whether slot Index (0=S, 1=R, 2=Q) is assigned. The radio buttons are re-evaluated
    ''' only while tab 1 is showing. Selecting tab 1 later runs RefreshJvtDataSlots, which reads the
    ''' stored flags.
    ''' </summary>
    Public Sub OnSlotAssignedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim bValue As Boolean = CBool(Value)

            ' A repeat of the stored value, including the second alert registered for the same
            ' index, causes no refresh.
            If m_AssignedSlots(Index) = bValue Then Exit Sub

            m_AssignedSlots(Index) = bValue

            If MainTabControl.SelectedIndex <> 1 Then Exit Sub

            RefreshJvtDataSlots()
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnSlotAssignedAlert")
        End Try
    End Sub

#End Region

#Region " Controls Handling "

    ''' <summary>
    ''' "edable" true means disabled. The status code comes from ValueTag of the shown text. The Loc
    ''' fields are disabled for codes below 4, and the Far fields only for code 8. Code 2 disables
    ''' Loc and enables Far, code 5 enables both, and code 8 enables Loc and disables Far.
    ''' </summary>
    Private Sub StatusS_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusS.TextChanged
        Try
            ' Skipped while Status itself is disabled or empty, so the Loc and Far fields keep
            ' whatever state the slot handler gave them.
            If StatusS.valrevexDisableText OrElse (StatusS.Text = "") Then Exit Sub

            Dim status As Integer = StatusS.ValueTag(StatusS.Text)

            Dim edable As Boolean = status < 4
            LocBerS.valrevexDisableText = edable
            LocCntS.valrevexDisableText = edable

            edable = status = 8
            FarBerS.valrevexDisableText = edable
            FarCntS.valrevexDisableText = edable
        Catch ex As Exception
            TransferError(ex, Me.Name & ".StatusS_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same status rules as StatusS_TextChanged, applied to the R fields.
    ''' </summary>
    Private Sub StatusR_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusR.TextChanged
        Try
            If StatusR.valrevexDisableText OrElse (StatusR.Text = "") Then Exit Sub

            Dim status As Integer = StatusR.ValueTag(StatusR.Text)

            Dim edable As Boolean = status < 4
            LocBerR.valrevexDisableText = edable
            LocCntR.valrevexDisableText = edable

            edable = status = 8
            FarBerR.valrevexDisableText = edable
            FarCntR.valrevexDisableText = edable
        Catch ex As Exception
            TransferError(ex, Me.Name & ".StatusR_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same status rules as StatusS_TextChanged, applied to the Q fields.
    ''' </summary>
    Private Sub StatusQ_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusQ.TextChanged
        Try
            If StatusQ.valrevexDisableText OrElse (StatusQ.Text = "") Then Exit Sub

            Dim status As Integer = StatusQ.ValueTag(StatusQ.Text)

            Dim edable As Boolean = status < 4
            LocBerQ.valrevexDisableText = edable
            LocCntQ.valrevexDisableText = edable

            edable = status = 8
            FarBerQ.valrevexDisableText = edable
            FarCntQ.valrevexDisableText = edable
        Catch ex As Exception
            TransferError(ex, Me.Name & ".StatusQ_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds SlotS's list each time it opens. For example, with S "Slot #1", R "Slot #3" and Q
    ''' "-", the list is "-", "Slot #1", "Slot #2" and "Slot #4" to "Slot #7". Nothing is rebuilt
    ''' while SlotS is empty.
    ''' </summary>
    Private Sub SlotS_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SlotS.DropDown
        Try
            If SlotS Is Nothing OrElse SlotS.Text = "" OrElse ValidSlotsArray Is Nothing Then Exit Sub

            If SlotS.Items.Count > 0 Then
                SlotS.Items.Clear()
            End If

            For Each item As String In ValidSlotsArray
                ' Case order matters. "-" is matched first, so it is offered even when another
                ' combo shows "-". Own text comes next, so the current value stays listed even if
                ' another combo shows the same slot.
                Select Case item
                    Case "-"
                        SlotS.Items.Add(item)
                    Case SlotS.Text
                        SlotS.Items.Add(item)
                    Case SlotR.Text, SlotQ.Text
                    Case Else
                        SlotS.Items.Add(item)
                End Select
            Next
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SlotS_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' Same filtering as SlotS_DropDown, with SlotR as the owner and SlotS and SlotQ as the others.
    ''' </summary>
    Private Sub SlotR_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SlotR.DropDown
        Try
            If SlotR Is Nothing OrElse SlotR.Text = "" OrElse ValidSlotsArray Is Nothing Then Exit Sub

            If SlotR.Items.Count > 0 Then
                SlotR.Items.Clear()
            End If

            For Each item As String In ValidSlotsArray
                Select Case item
                    Case "-"
                        SlotR.Items.Add(item)
                    Case SlotR.Text
                        SlotR.Items.Add(item)
                    Case SlotS.Text, SlotQ.Text
                    Case Else
                        SlotR.Items.Add(item)
                End Select
            Next
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SlotR_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' Same filtering as SlotS_DropDown, with SlotQ as the owner and SlotS and SlotR as the others.
    ''' </summary>
    Private Sub SlotQ_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SlotQ.DropDown
        Try
            If SlotQ Is Nothing OrElse SlotQ.Text = "" OrElse ValidSlotsArray Is Nothing Then Exit Sub

            If SlotQ.Items.Count > 0 Then SlotQ.Items.Clear()

            For Each item As String In ValidSlotsArray
                Select Case item
                    Case "-"
                        SlotQ.Items.Add(item)
                    Case SlotQ.Text
                        SlotQ.Items.Add(item)
                    Case SlotS.Text, SlotR.Text
                    Case Else
                        SlotQ.Items.Add(item)
                End Select
            Next
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SlotQ_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' Choosing "-" disables every S field. Choosing a real slot enables all but the Loc and Far
    ''' fields, which are left to the status rules.
    ''' </summary>
    Private Sub SlotS_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SlotS.TextChanged
        Try
            If SlotS Is Nothing OrElse SlotS.Text = "" Then Exit Sub

            Dim edable As Boolean = (SlotS.Text = "-")
            StatusS.valrevexDisableText = edable
            OutputS.valrevexDisableText = edable
            VtS.valrevexDisableText = edable
            XmtS.valrevexDisableText = edable
            RcvS.valrevexDisableText = edable
            ThreshS.valrevexDisableText = edable
            PriorityS.valrevexDisableText = edable
            ForceS.valrevexDisableText = edable
            SoyS.valrevexDisableText = edable

            ' This only disables. Re-enabling Loc and Far is left to StatusS_TextChanged below.
            If edable Then
                LocBerS.valrevexDisableText = edable
                LocCntS.valrevexDisableText = edable
                FarBerS.valrevexDisableText = edable
                FarCntS.valrevexDisableText = edable
            End If

            ' When the slot is "-", StatusS has just been disabled, so this call exits early and
            ' Loc and Far stay disabled.
            StatusS_TextChanged(Nothing, Nothing)
            Rcv_TextChanged(RcvS, Nothing)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SlotS_Changed")
        End Try
    End Sub

    ''' <summary>
    ''' Same enable rules as SlotS_Changed, applied to the R fields.
    ''' </summary>
    Private Sub SlotR_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SlotR.TextChanged
        Try
            If SlotR Is Nothing OrElse SlotR.Text = "" Then Exit Sub

            Dim edable As Boolean = (SlotR.Text = "-")
            StatusR.valrevexDisableText = edable
            OutputR.valrevexDisableText = edable
            VtR.valrevexDisableText = edable
            XmtR.valrevexDisableText = edable
            RcvR.valrevexDisableText = edable
            ThreshR.valrevexDisableText = edable
            PriorityR.valrevexDisableText = edable
            ForceR.valrevexDisableText = edable
            SoyR.valrevexDisableText = edable

            If edable Then
                LocBerR.valrevexDisableText = edable
                LocCntR.valrevexDisableText = edable
                FarBerR.valrevexDisableText = edable
                FarCntR.valrevexDisableText = edable
            End If

            StatusR_TextChanged(Nothing, Nothing)
            Rcv_TextChanged(RcvR, Nothing)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SlotR_Changed")
        End Try
    End Sub

    ''' <summary>
    ''' Same enable rules as SlotS_Changed, applied to the Q fields.
    ''' </summary>
    Private Sub SlotQ_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SlotQ.TextChanged
        Try
            If SlotQ Is Nothing OrElse SlotQ.Text = "" Then Exit Sub

            Dim edable As Boolean = (SlotQ.Text = "-")
            StatusQ.valrevexDisableText = edable
            OutputQ.valrevexDisableText = edable
            VtQ.valrevexDisableText = edable
            XmtQ.valrevexDisableText = edable
            RcvQ.valrevexDisableText = edable
            ThreshQ.valrevexDisableText = edable
            PriorityQ.valrevexDisableText = edable
            ForceQ.valrevexDisableText = edable
            SoyQ.valrevexDisableText = edable

            If edable Then
                LocBerQ.valrevexDisableText = edable
                LocCntQ.valrevexDisableText = edable
                FarBerQ.valrevexDisableText = edable
                FarCntQ.valrevexDisableText = edable
            End If

            StatusQ_TextChanged(Nothing, Nothing)
            Rcv_TextChanged(RcvQ, Nothing)

        Catch ex As Exception
            TransferError(ex, Me.Name & ".SlotQ_Changed")
        End Try
    End Sub


    ''' <summary>
    ''' The position in SlotComboboxesArray gives the path index: 0 for S, 1 for R, 2 for Q. IndexOf
    ''' returns -1 for any other combo.
    ''' </summary>
    Private Sub ReassignCommPathElement(ByVal cb As valrevexComboBox) Handles SlotS.OnCbValueChanged, SlotR.OnCbValueChanged, SlotQ.OnCbValueChanged
        Try
            ClearPathElement(cb, Array.IndexOf(SlotComboboxesArray, cb))
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ReassignCommPathElement")
        End Try
    End Sub

    ''' <summary>
    ''' A label showing anything but "-" is highlighted in light sky blue. A disabled or empty label
    ''' keeps its current colour.
    ''' </summary>
    Private Sub Rcv_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RcvS.TextChanged, RcvR.TextChanged, RcvQ.TextChanged
        Try
            Dim rcvLabel As valrevexLabel = DirectCast(sender, valrevexLabel)
            If rcvLabel.valrevexDisableText OrElse (rcvLabel.Text = "") Then Exit Sub

            If rcvLabel.Text <> "-" Then
                rcvLabel.BackColor = Color.LightSkyBlue
            Else
                rcvLabel.BackColor = SystemColors.Control
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Rcv_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' The radio buttons pass group indices 2, 3 and 4. RefreshJvtDataTable subtracts 2 to get the
    ''' S, R, Q position.
    ''' </summary>
    Private Sub JvtS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JvtS.CheckedChanged
        Try
            RefreshJvtDataTable(JvtS, 2)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtS_CheckedChanged")
        End Try
    End Sub

    Private Sub JvtR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JvtR.CheckedChanged
        Try
            RefreshJvtDataTable(JvtR, 3)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtR_CheckedChanged")
        End Try
    End Sub

    Private Sub JvtQ_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JvtQ.CheckedChanged
        Try
            RefreshJvtDataTable(JvtQ, 4)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtQ_CheckedChanged")
        End Try
    End Sub

#End Region

#Region " JvtData "

    ''' <summary>
    ''' A radio button is usable only when its slot is assigned and its indexed value is valid. A
    ''' checked button that is still usable stays chosen, and a checked button that became unusable
    ''' is unchecked. If none stays chosen, the first usable button is checked. Finally the table
    ''' and legend are shown, or the "none assigned" label.
    ''' </summary>
    Private Sub RefreshJvtDataSlots()
        Try
            Dim bUnassigned As Boolean = True
            Dim vttu As Byte
            For i As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
                Dim jvtRb As RadioButton = VTSlotRadioButtons(i)
                ' A byte read through the control's default indexer for slot i.
                vttu = Me(i)
                ' Only 255 or 1 to 28 count as valid. Values 0 and 29 disable the button, while 28
                ' and 255 allow it if the slot is assigned.
                jvtRb.Enabled = m_AssignedSlots(i) AndAlso ((vttu = 255) OrElse ((vttu > 0) AndAlso (vttu < 29)))
                If jvtRb.Checked Then
                    If jvtRb.Enabled Then
                        bUnassigned = False
                        m_VTSlotCheckedIndex = i
                    ElseIf jvtRb.Checked Then
                        jvtRb.Checked = False
                        m_VTSlotCheckedIndex = -1
                    End If
                End If
            Next

            If bUnassigned Then
                m_VTSlotCheckedIndex = -1
                For i As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
                    Dim jvtRb As RadioButton = VTSlotRadioButtons(i)
                    If jvtRb.Enabled Then
                        ' Setting Checked fires CheckedChanged, so RefreshJvtDataTable runs. On
                        ' tab 1 it switches the table's group and resets collection 1.
                        jvtRb.Checked = True
                        m_VTSlotCheckedIndex = i
                        Exit For
                    End If
                Next i
            End If

            ' Any remaining -1 means no usable slot, so the table and legend are hidden and
            ' lblNoAssigned is shown.
            Dim bAssigned As Boolean = (m_VTSlotCheckedIndex >= 0)
            jvtDataTable.Visible = bAssigned
            pnlLegend.Visible = bAssigned
            lblNoAssigned.Visible = Not bAssigned
        Catch ex As Exception
            TransferError(ex, Me.Name & ".RefreshJvtDataSlots")
        End Try
    End Sub

    ''' <summary>
    ''' Called from each radio button's CheckedChanged. Unchecking clears the chosen index to -1,
    ''' and checking stores grpIndex - 2.
    ''' </summary>
    Private Sub RefreshJvtDataTable(ByVal rb As RadioButton, ByVal grpIndex As Integer)
        m_VTSlotCheckedIndex = -1

        If rb.Checked Then
            m_VTSlotCheckedIndex = grpIndex - 2
            ' Off tab 1 only the index is recorded, and the data table's group and collection are
            ' left unchanged.
            If MainTabControl.SelectedIndex <> 1 Then Exit Sub
            jvtDataTable.valrevexGrpIndex = grpIndex
            ResetCollection(1, True)
        End If
    End Sub

#End Region

#Region "Private variables."

    ''' <summary>
    ''' One assignment flag per slot (0=S, 1=R, 2=Q). Written only by OnSlotAssignedAlert and
    ''' cleared when Unit is set.
    ''' </summary>
    Private m_AssignedSlots() As Boolean = New Boolean(2) {}

#End Region

End Class
