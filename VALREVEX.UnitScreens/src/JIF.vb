Imports VALREVEX.Service.Extensions
Imports VALREVEX.Service.Data

Public Class JIF
    Inherits UnitBaseControl

#Region "Class Members"
    Dim ValidSlotsArray(7) As String      '//array with valid values for slot selection combo boxes
    Dim SlotComboboxesArray(2) As valrevexComboBox
    Dim VTSlotRadioButtons(2) As RadioButton    '//used to diaplay the VT structure
    ''' <summary>
    ''' -1 means no port is selected for the VT superframe view.
    ''' </summary>
    Dim m_VTSlotCheckedIndex As Integer = -1    '//used to display VT structure
    ''' <summary>
    ''' Indexed 0 = S, 1 = R, 2 = Q, as the alert index delivers it.
    ''' </summary>
    Dim m_AssignedSlots(2) As Boolean   '//tracks Slot Assigned alarms received

#End Region

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call

        Dim tabcount As Integer = MainTabControl.TabPages.Count
        Dim index As Integer
        '------
        '//common resources

        ValidSlotsArray(0) = "-"    '//used by unprovisioned slots
        ' Entries 1 to 7 are "Slot #1" to "Slot #7". Entry 0, "-", is compared by text throughout
        ' to mean unassigned.
        For index = 1 To 7
            ValidSlotsArray(index) = "Slot #" & index
        Next index

        SlotComboboxesArray(0) = SlotS
        SlotComboboxesArray(1) = SlotR
        SlotComboboxesArray(2) = SlotQ
        '//-----set the number of collections supported (go to general info tab/ set number of tabs)
        SetCollectionsNumber(tabcount)


        '//connect monitoring alerts--need to add to each collection.

        For index = 0 To 2

            ' One alert per port (0 = S, 1 = R, 2 = Q), registered on collections 0 and 2. Both
            ' the setup and Show VT tabs then track slot assignment.
            AddDpControl(New valrevexAlert(1, "JvtSlotAssigned", index, New ValueAlert(AddressOf OnSlotAssignedAlert)), 0)
            AddDpControl(New valrevexAlert(6, "JvtSlotAssigned", index, New ValueAlert(AddressOf OnSlotAssignedAlert)), 2)
        Next

        tabcount = 0
        '//Set the Datapoint Controls to monitor for each tab-page
        For Each tpage As TabPage In MainTabControl.TabPages
            '// Add All of the DP related controls to the TabPages Control Collection (GP settings are included)
            If tabcount = 0 Then
                ' Only controls one level inside each group box are registered. Controls nested
                ' deeper on tab 0 are not monitored.
                For Each groupbox As Control In tpage.Controls
                    For Each ctl As Control In groupbox.Controls
                        AddDpControl(ctl, tabcount)
                    Next
                Next
            ElseIf tabcount = 1 Then    '//channel tab
                ' The channel tables are registered directly rather than through their group box.
                AddDpControl(ChannelsS, tabcount)
                AddDpControl(ChannelsR, tabcount)
                AddDpControl(ChannelsQ, tabcount)

            ElseIf tabcount = 2 Then
                '//jvtdatatable is a DP control that will auto-refresh for every new datapoint set
                AddDpControl(jvtDataTable, tabcount)

                '//assign the radiobuttons to the jvt data slots on the JvtDataTab
                VTSlotRadioButtons(0) = JvtS
                ' Radio button order S, R, Q matches the m_AssignedSlots index and the alert
                ' index.
                VTSlotRadioButtons(1) = JvtR
                VTSlotRadioButtons(2) = JvtQ
            End If

            tabcount += 1
        Next
        '//------gp tab events handled from base class
        '//----event handlers
        AddHandler MainTabControl.SelectedIndexChanged, New EventHandler(AddressOf MainTabControl_SelectedIndexChanged)

    End Sub

#End Region

#Region "Unit/Configuration Handling"

    <System.CLSCompliant(False)> _
    Protected Overrides Property Unit() As Global.VALREVEX.Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal Value As Global.VALREVEX.Service.Data.IUnit)
            Try
                MainTabControl.Visible = False
                lblUnitName.Text = "Unit loading..."
                ' Flags are cleared so the new unit's alerts re-establish each port's assigned
                ' state from False.
                If m_AssignedSlots IsNot Nothing Then
                    Array.Clear(m_AssignedSlots, 0, m_AssignedSlots.Length)
                End If

                ' The table is detached from any port group until a port button is checked again
                ' on the Show VT tab.
                jvtDataTable.valrevexGrpIndex = 0

                ' Unchecking fires CheckedChanged, which resets m_VTSlotCheckedIndex to -1 before
                ' the new unit is bound.
                For i = 0 To VTSlotRadioButtons.GetUpperBound(0)
                    VTSlotRadioButtons(i).Checked = False

                Next
                MyBase.Unit = Value

                '//if value is nothing then the unit is being removed (changed display) 
                If Value Is Nothing Then Exit Try

                '//-------perform these actions after the Value or unit has been set and the controls are connected
                MainTabControl_SelectedIndexChanged(Nothing, Nothing)
            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                ' The tabs stay hidden when the unit is removed. They are shown again even if
                ' loading threw.
                MainTabControl.Visible = Not (Value Is Nothing)
            End Try


        End Set
    End Property

    '//some configuration of slots not allowed when slots are already assigned.
    '//slots must be unassigned as first configure occurs, then reassigned at end
    Protected Overrides Sub Configure(ByVal BothSides As Boolean, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        ' The base class builds the arrays first. Only then are the same arrays regrouped by
        ' SortConfig, before they are sent.
        Try
            '//send configuration/control it
            MyBase.Configure(BothSides, IndicesArray, ValuesArray)
            '//----resort the arrays to group un-assign and assign commands
            SortConfig(IndicesArray, ValuesArray)

        Catch ex As Exception
            TransferError(ex, Me.Name & ".Configure")
        End Try
    End Sub

    ''' <summary>
    ''' Undo regroups its arrays the same way, so a reversal also unassigns slots before it assigns
    ''' them.
    ''' </summary>
    Protected Overrides Sub Undo(ByRef IndicesArray As Array, ByRef ValuesArray As Array)
        Try
            MyBase.Undo(IndicesArray, ValuesArray)
            SortConfig(IndicesArray, ValuesArray)

        Catch ex As Exception
            TransferError(ex, Me.Name & ".Undo")
        End Try
    End Sub


    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            '//check to see if rack shelf slot are modified and configured. if so, warn
            If (Not UnitIsLocal And Rack.IsEdited) OrElse Shelf.IsEdited OrElse Slot.IsEdited Then
                Dim message As String
                '//Warn user about using undo in future after unit is reconnected
                message = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                message &= "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                message &= "You will not be able to Undo last changes. Proceed?"

                If MsgBox(message, MsgBoxStyle.Critical Or MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, _
                    "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If
        Catch ex As Exception
            ' If the prompt itself fails, configuration goes ahead without a physical location
            ' update.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

    ''' <summary>
    ''' Reorders the rows in place so that plain settings come first, then slot unassigns ("-"), and
    ''' slot assigns come last. Arrays are reference types, so the swaps are seen by the caller even
    ''' though the parameters are ByVal. Column 2 of each IndicesArray row holds the datapoint index
    ''' compared against "JvtSlot".
    ''' </summary>
    Private Sub SortConfig(ByVal IndicesArray As System.Array, ByVal ValuesArray As System.Array)
        Try
            If IndicesArray Is Nothing OrElse ValuesArray Is Nothing Then Exit Try

            Dim jvtSlotIndex As Integer = Unit.DatapointIndexByName(0, "JvtSlot")
            Dim upperbound, i, j As Integer

            upperbound = IndicesArray.GetUpperBound(0)

            '//check for and access from assigned to unassigned first
            i = IndicesArray.GetLowerBound(0)
            Do While i <= upperbound
                ' An assign is any JvtSlot row whose value is not "-". It is swapped to the
                ' current tail and the tail then shrinks by one, so the assigns collect at the
                ' end.
                If CInt(IndicesArray.GetValue(i, 2)) = jvtSlotIndex AndAlso ValuesArray.GetValue(i).ToString <> "-" Then
                    SwapValues(i, upperbound, IndicesArray, ValuesArray)
                    upperbound -= 1
                Else
                    i += 1
                End If

            Loop
            '//then find all unassigns (what are left) and push towards the end
            j = IndicesArray.GetLowerBound(0)
            Do While j <= upperbound
                ' Only unassigns can still match here, because the assigns already sit beyond
                ' upperbound. They are packed just ahead of the assigns.
                If CInt(IndicesArray.GetValue(j, 2)) = jvtSlotIndex AndAlso ValuesArray.GetValue(j).ToString = "-" Then
                    SwapValues(j, upperbound, IndicesArray, ValuesArray)
                    upperbound -= 1
                Else
                    j += 1
                End If
            Loop

        Catch ex As Exception
            TransferError(ex, Me.Name & ".SortConfig")
        End Try
    End Sub

    ''' <summary>
    ''' Swaps whole rows. All four columns of IndicesArray move together with the matching
    ''' ValuesArray entry, so each index row stays paired with its value.
    ''' </summary>
    Private Sub SwapValues(ByVal i As Integer, ByVal j As Integer, _
     ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)

        Dim val As Object
        val = IndicesArray.GetValue(j, 0)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 0), j, 0)
        IndicesArray.SetValue(val, i, 0)

        val = IndicesArray.GetValue(j, 1)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 1), j, 1)
        IndicesArray.SetValue(val, i, 1)

        val = IndicesArray.GetValue(j, 2)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 2), j, 2)
        IndicesArray.SetValue(val, i, 2)

        val = IndicesArray.GetValue(j, 3)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 3), j, 3)
        IndicesArray.SetValue(val, i, 3)

        val = ValuesArray.GetValue(j)
        ValuesArray.SetValue(ValuesArray.GetValue(i), j)
        ValuesArray.SetValue(val, i)
    End Sub

#End Region

#Region "Collections Handling"
    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        Try
            '----resetcollection called to query datapoints
            Dim index As Integer = MainTabControl.SelectedIndex
            Dim tpage As TabPage
            Me.Cursor = Cursors.WaitCursor

            '//load the collections each time selection changes (remove if resource intensive)
            tpage = MainTabControl.TabPages(index)
            ' The page is hidden while its collection is switched and its controls are recomputed.
            tpage.Visible = False

            SelectedCollectionIndex = index

            Select Case index
                Case 2              '//Show JVT traffic data (slot VT)
                    RefreshJvtDataSlots()

                Case 0           '//setup
                    ' The lists are rebuilt so the setup tab shows only free slots per port.
                    Try
                        SlotS_DropDown(Nothing, Nothing)
                        SlotR_DropDown(Nothing, Nothing)
                        SlotQ_DropDown(Nothing, Nothing)
                    Catch
                        '//ignore any drop down configure limit errors
                    End Try

                    Rcv_TextChanged(RcvS, Nothing)
                    Rcv_TextChanged(RcvR, Nothing)
                    Rcv_TextChanged(RcvQ, Nothing)

                    StatusS_TextChanged(Nothing, Nothing)
                    StatusR_TextChanged(Nothing, Nothing)
                    StatusQ_TextChanged(Nothing, Nothing)
            End Select

            '//show the collection--included in try catch because this is where all the initialization happens
            tpage.Visible = True
            Me.Cursor = Cursors.Default


        Catch ex As Exception
            TransferError(ex, "MainTab Changed")
        End Try
    End Sub


#End Region

#Region "Monitor Alarm Message Handling"

    Public Sub OnSlotAssignedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)

        Try

            Dim assigned As Boolean = CBool(Value)

            '//only update/refresh data table if state has changed for the slot index
            If m_AssignedSlots(Index) <> assigned Then
                m_AssignedSlots(Index) = assigned

                '//if the Jvt Data Table is visible the update the tool. Filter this for slot assignments of VTS only
                If MainTabControl.SelectedIndex = 2 Then
                    RefreshJvtDataSlots()
                End If
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnSlotAssignedAlert")
        End Try
    End Sub
#End Region

#Region "Events Added To Auto Set Associated JVT Datapoint Enable Status"

    Private Sub StatusS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusS.TextChanged
        '//set the BER, count, and error values to disable if only output is enabled for any IO
        Try
            ' Skipped while the port is unassigned (the status is disabled) or has no text yet, so
            ' the slot handler's disabling is not undone.
            If StatusS.valrevexDisableText = False AndAlso StatusS.Text <> "" Then
                ' ValueTag maps the shown text to its numeric value. Below 4 disables the local
                ' BER and count. Exactly 8 disables the far BER and count. Example: 2 greys only
                ' the local pair, and 8 greys only the far pair.
                Dim val As Integer = StatusS.ValueTag(StatusS.Text)

                Dim disable As Boolean = (val < 4)
                LocBerS.valrevexDisableText = disable
                LocCntS.valrevexDisableText = disable
                disable = (val = 8)
                FarBerS.valrevexDisableText = disable
                FarCntS.valrevexDisableText = disable
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".StatusS_TextChanged")
        End Try
    End Sub

    Private Sub StatusR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusR.TextChanged
        '//set the BER, count, and error values to disable if only output is enabled for any IO
        Try
            If StatusR.valrevexDisableText = False AndAlso StatusR.Text <> "" Then
                Dim val As Integer = StatusR.ValueTag(StatusR.Text)

                Dim disable As Boolean = (val < 4)
                LocBerR.valrevexDisableText = disable
                LocCntR.valrevexDisableText = disable
                disable = (val = 8)
                FarBerR.valrevexDisableText = disable
                FarCntR.valrevexDisableText = disable
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".StatusR_TextChanged")
        End Try
    End Sub

    Private Sub StatusQ_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusQ.TextChanged
        '//set the BER, count, and error values to disable if only output is enabled for any IO
        Try
            If StatusQ.valrevexDisableText = False AndAlso StatusQ.Text <> "" Then
                Dim val As Integer = StatusQ.ValueTag(StatusQ.Text)

                Dim disable As Boolean = (val < 4)
                LocBerQ.valrevexDisableText = disable
                LocCntQ.valrevexDisableText = disable
                disable = (val = 8)
                FarBerQ.valrevexDisableText = disable
                FarCntQ.valrevexDisableText = disable
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".StatusQ_TextChanged")
        End Try
    End Sub

    Private Sub SlotS_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles SlotS.DropDown
        '//create the dropdown only when selected, to use less memory in inactive dps
        Dim val As String
        Try
            ' An empty Text leaves the list untouched.
            If SlotS IsNot Nothing AndAlso SlotS.Text <> "" AndAlso ValidSlotsArray IsNot Nothing Then
                If SlotS.Items.Count > 0 Then SlotS.Items.Clear()

                For Each val In ValidSlotsArray
                    ' Case order matters. "-" is matched first so it is always offered, even when
                    ' another port also shows "-". The port's own slot is matched before the other
                    ' ports' slots, so it is never dropped. Example: S on "Slot #2", R on "Slot
                    ' #5", Q on "-" gives S the list "-", #1, #2, #3, #4, #6, #7.
                    Select Case val
                        Case "-" '//add unprovisioned
                            SlotS.Items.Add(val)
                        Case SlotS.Text
                            SlotS.Items.Add(val)
                        Case SlotR.Text
                            '//skip this selection
                        Case SlotQ.Text
                            '//skip this selection
                        Case Else
                            SlotS.Items.Add(val)
                    End Select
                Next

            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SlotS_DropDown")
        End Try

    End Sub
    Private Sub SlotR_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles SlotR.DropDown
        '//create the dropdown only when selected, to use less memory in inactive dps
        Dim val As String
        Try
            If SlotR IsNot Nothing AndAlso SlotR.Text <> "" AndAlso ValidSlotsArray IsNot Nothing Then
                If SlotR.Items.Count > 0 Then SlotR.Items.Clear()

                For Each val In ValidSlotsArray
                    Select Case val
                        Case "-"
                            SlotR.Items.Add(val)
                        Case SlotR.Text
                            '//add currently selected index of widget
                            SlotR.Items.Add(val)
                        Case SlotS.Text
                            '//skip this selection
                        Case SlotQ.Text
                            '//skip this selection
                        Case Else
                            '//add unused option slot #
                            SlotR.Items.Add(val)
                    End Select
                Next

            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SlotR_DropDown")
        End Try

    End Sub
    Private Sub SlotQ_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles SlotQ.DropDown
        '//create the dropdown only when selected, to use less memory in inactive dps
        Dim val As String
        Try
            If SlotQ IsNot Nothing AndAlso SlotQ.Text <> "" AndAlso ValidSlotsArray IsNot Nothing Then
                If SlotQ.Items.Count > 0 Then SlotQ.Items.Clear()

                For Each val In ValidSlotsArray
                    Select Case val
                        Case "-"
                            SlotQ.Items.Add(val)
                        Case SlotQ.Text
                            '//add currently selected index of widget
                            SlotQ.Items.Add(val)
                        Case SlotS.Text
                            '//skip this selection
                        Case SlotR.Text
                            '//skip this selection
                        Case Else
                            '//add unused option slot #
                            SlotQ.Items.Add(val)
                    End Select
                Next

            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SlotQ_DropDown")
        End Try

    End Sub

    Private Sub SlotS_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles SlotS.TextChanged
        '//slots unassigned -- disable and clear all associated commport tables
        Dim disable As Boolean
        Try
            If SlotS IsNot Nothing AndAlso SlotS.Text <> "" Then
                ' The status is disabled before StatusS_TextChanged runs, so an unassigned port
                ' keeps its BER and count fields greyed. Re-enabling them on assign is left to the
                ' status value.
                disable = (SlotS.Text = "-")

                StatusS.valrevexDisableText = disable
                OutputS.valrevexDisableText = disable
                VtS.valrevexDisableText = disable
                XmtS.valrevexDisableText = disable
                RcvS.valrevexDisableText = disable
                ThreshS.valrevexDisableText = disable
                PriorityS.valrevexDisableText = disable
                ForceS.valrevexDisableText = disable
                SoyS.valrevexDisableText = disable
                If disable Then
                    LocBerS.valrevexDisableText = disable
                    LocCntS.valrevexDisableText = disable
                    FarBerS.valrevexDisableText = disable
                    FarCntS.valrevexDisableText = disable
                End If

                '//customize the other windows based on the new value
                StatusS_TextChanged(Nothing, Nothing)
                Rcv_TextChanged(RcvS, Nothing)
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SlotS_Changed")
        End Try
    End Sub

    Private Sub SlotR_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles SlotR.TextChanged
        '//slots unassigned -- disable and clear all associated commport tables
        Dim disable As Boolean
        Try
            If SlotR IsNot Nothing AndAlso SlotR.Text <> "" Then
                disable = (SlotR.Text = "-")

                StatusR.valrevexDisableText = disable
                OutputR.valrevexDisableText = disable
                VtR.valrevexDisableText = disable
                XmtR.valrevexDisableText = disable
                RcvR.valrevexDisableText = disable
                ThreshR.valrevexDisableText = disable
                PriorityR.valrevexDisableText = disable
                ForceR.valrevexDisableText = disable
                SoyR.valrevexDisableText = disable
                If disable Then
                    LocBerR.valrevexDisableText = disable
                    LocCntR.valrevexDisableText = disable
                    FarBerR.valrevexDisableText = disable
                    FarCntR.valrevexDisableText = disable
                End If

                '//customize the other windows based on the new value
                StatusR_TextChanged(Nothing, Nothing)
                Rcv_TextChanged(RcvR, Nothing)
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SlotR_Changed")
        End Try
    End Sub

    Private Sub SlotQ_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles SlotQ.TextChanged
        '//slots unassigned -- disable and clear all associated commport tables
        Dim disable As Boolean
        Try
            If SlotQ IsNot Nothing AndAlso SlotQ.Text <> "" Then
                disable = (SlotQ.Text = "-")

                StatusQ.valrevexDisableText = disable
                OutputQ.valrevexDisableText = disable
                VtQ.valrevexDisableText = disable
                XmtQ.valrevexDisableText = disable
                RcvQ.valrevexDisableText = disable
                ThreshQ.valrevexDisableText = disable
                PriorityQ.valrevexDisableText = disable
                ForceQ.valrevexDisableText = disable
                SoyQ.valrevexDisableText = disable
                If disable Then
                    LocBerQ.valrevexDisableText = disable
                    LocCntQ.valrevexDisableText = disable
                    FarBerQ.valrevexDisableText = disable
                    FarCntQ.valrevexDisableText = disable
                End If

                '//customize the other windows based on the new value
                StatusQ_TextChanged(Nothing, Nothing)
                Rcv_TextChanged(RcvQ, Nothing)
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SlotQ_Changed")
        End Try
    End Sub

    Private Sub ReassignCommPathElement(ByVal cb As valrevexComboBox) _
    Handles SlotS.OnCbValueChanged, SlotQ.OnCbValueChanged, SlotR.OnCbValueChanged
        Try

            ' The index is the position in SlotComboboxesArray: 0 = S, 1 = R, 2 = Q. That order
            ' must match the controls' valrevexDpArrayIndex.
            ClearPathElement(cb, Array.IndexOf(Of valrevexComboBox)(SlotComboboxesArray, cb))

        Catch ex As Exception
            TransferError(ex, Me.Name & ".ReassignCommPathElement")
        End Try

    End Sub

    Private Sub Rcv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
     Handles RcvS.TextChanged, RcvR.TextChanged, RcvQ.TextChanged

        Dim lbl As valrevexLabel
        Try

            ' The sender must be a valrevexLabel. The other handlers pass RcvS, RcvR or RcvQ
            ' directly.
            lbl = CType(sender, valrevexLabel)
            ' //--- change the background of the rcv, based on which slot it is--
            If lbl.valrevexDisableText = False AndAlso lbl.Text <> "" Then

                If lbl.Text <> "-" Then     '//"ok"
                    lbl.BackColor = Color.LightSkyBlue
                Else                        '//Unprovisioned 
                    lbl.BackColor = System.Drawing.SystemColors.Control
                End If

            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Rcv_TextChanged")
        End Try
    End Sub
#End Region

#Region "Show VT"
    Private Sub JvtS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles JvtS.CheckedChanged

        Try
            ' Group 3 is port S. R uses 4 and Q uses 5, matching grpIndex - 3 in
            ' RefreshJvtDataTable.
            RefreshJvtDataTable(JvtS, 3)

        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtS_CheckedChanged")
        End Try
    End Sub

    Private Sub JvtR_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles JvtR.CheckedChanged

        Try
            RefreshJvtDataTable(JvtR, 4)

        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtR_CheckedChanged")
        End Try
    End Sub
    Private Sub JvtQ_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles JvtQ.CheckedChanged

        Try
            RefreshJvtDataTable(JvtQ, 5)

        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtQ_CheckedChanged")
        End Try
    End Sub

    Private Sub RefreshJvtDataSlots()
        Try
            Dim NoSlotSelected As Boolean = True
            Dim value As Byte

            For i = 0 To VTSlotRadioButtons.GetUpperBound(0)
                Dim slotButt As RadioButton = VTSlotRadioButtons(i)
                ' CByte throws OverflowException for anything outside 0 to 255. The Catch then
                ' skips the visibility update at the end.
                value = CByte(Me(i))

                '//make sure the button is only enabled if also assigned AND 255 or between 1-28 (Not D4 or GR303)
                slotButt.Enabled = (m_AssignedSlots(i) AndAlso (value = 255 OrElse ((value > 0) AndAlso (value < 29))))

                '//also, find the radio button that is selected by default or 
                If slotButt.Checked Then
                    If slotButt.Enabled Then
                        '//enabled and checked and |currently| first one - initiates the selection of which tab to show the jvt data for
                        NoSlotSelected = False
                        m_VTSlotCheckedIndex = i

                    ElseIf slotButt.Checked Then
                        '//can drop to here if the slot assignment has changed and/or disabled
                        slotButt.Checked = False
                        m_VTSlotCheckedIndex = -1
                    End If

                End If
            Next

            If NoSlotSelected Then
                '//if there is no slot selected (previously or by default at startup) then select the first slot radiobutton available
                m_VTSlotCheckedIndex = -1
                For j = 0 To VTSlotRadioButtons.GetUpperBound(0)
                    With VTSlotRadioButtons(j)
                        If .Enabled Then
                            '//enabled first one - initiates the selection of which tab to show the jvt data for
                            .Checked = True
                            m_VTSlotCheckedIndex = j
                            Exit For
                        End If
                    End With

                Next

            End If

            ' When no port is enabled, the empty message is shown in place of the grid and legend.
            Dim GridEnabled As Boolean = (m_VTSlotCheckedIndex >= 0)
            jvtDataTable.Visible = GridEnabled
            pnlLegend.Visible = GridEnabled
            lblNoAssigned.Visible = Not GridEnabled

        Catch ex As Exception
            TransferError(ex, Me.Name & ".RefreshJvtDataSlots")
        End Try
    End Sub

    ''' <summary>
    ''' grpIndex is 3, 4 or 5 for S, R or Q, so grpIndex - 3 gives the port index 0 to 2. This runs
    ''' for both the unchecked and the checked button. The unchecked one only clears the index.
    ''' </summary>
    Private Sub RefreshJvtDataTable(ByVal rb As RadioButton, ByVal grpIndex As Integer)
        m_VTSlotCheckedIndex = -1
        If rb.Checked Then
            m_VTSlotCheckedIndex = grpIndex - 3
            ' Off the Show VT tab, only the index is recorded. The collection reload waits until
            ' tab 2 is selected.
            If MainTabControl.SelectedIndex = 2 Then
                jvtDataTable.valrevexGrpIndex = grpIndex

                '//update datapoint collection to pick up datapoints
                ResetCollection(2, True)
            End If
        End If
    End Sub

#End Region

End Class
