Option Strict On

Imports VALREVEX.Service.Extensions
Imports VALREVEX.Service.Data

Partial Public Class JifE1
    Inherits UnitBaseControl

#Region " Enums "

#End Region

#Region " Subclasses "

#End Region

#Region " Private Member Variables "

#End Region

#Region " Control Standard Functions "

    <CLSCompliant(False)>
    Protected Overrides Property Unit() As IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal value As IUnit)
            Try
                MainTabControl.Visible = False
                lblUnitName.Text = "Unit loading..."
                ' The tab handler reads the unit's datapoints, so the base setter must finish
                ' before the forced tab change below.
                MyBase.Unit = value 'do not attemp to use the unit objects until thge base unit proc completes...
                If value Is Nothing Then Exit Property
                'update page by forcing a tab change
                MainTabControl_SelectedIndexChanged(Nothing, Nothing)
            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                ' Finally also runs after Exit Property, so the tabs stay hidden when the unit is
                ' cleared.
                MainTabControl.Visible = value IsNot Nothing
            End Try
        End Set
    End Property

    Protected Overrides Sub Configure(ByVal BothSides As Boolean, ByRef IndicesArray As Array, ByRef ValuesArray As Array)
        Try
            ' The base call fills both arrays, so sorting has to come after it.
            MyBase.Configure(BothSides, IndicesArray, ValuesArray)
            SortConfig(IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Name & ".Configure")
        End Try
    End Sub
    Protected Overrides Sub Undo(ByRef IndicesArray As Array, ByRef ValuesArray As Array)
        Try
            ' Same ordering as Configure, applied to the arrays the base Undo builds.
            MyBase.Undo(IndicesArray, ValuesArray)
            SortConfig(IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Name & ".Undo")
        End Try
    End Sub
    ''' <summary>
    ''' Reorders pending changes so every E1Selected entry ends up after all other entries. Entries
    ''' whose value is "-" go ahead of the ones that set a value. Whole rows are moved, so indices
    ''' and values stay paired.
    ''' </summary>
    Private Sub SortConfig(ByVal IndicesArray As Array, ByVal ValuesArray As Array)
        Dim i As Integer, j As Integer, E1Selected As Integer
        Try
            If IndicesArray Is Nothing OrElse ValuesArray Is Nothing Then Exit Sub
            E1Selected = Unit.DatapointIndexByName(0, "E1Selected")
            i = IndicesArray.GetUpperBound(0) 'note: 0 index is not used since it is a command and a command does not have an index.
            'loop through and move command strings to end of the array for proper sequence
            j = IndicesArray.GetLowerBound(0)
            Do While j <= i
                If CInt(IndicesArray.GetValue(j, 2)) = E1Selected AndAlso ValuesArray.GetValue(j).ToString <> "-" Then
                    SwapValues(j, i, IndicesArray, ValuesArray)
                    i -= 1
                Else
                    j += 1
                End If
            Loop
            ' Scans only the rows in front of the tail left by the first pass, so the "-" entries
            ' land just before the entries already moved there.
            j = IndicesArray.GetLowerBound(0)
            Do While j <= i
                If CInt(IndicesArray.GetValue(j, 2)) = E1Selected AndAlso ValuesArray.GetValue(j).ToString = "-" Then
                    SwapValues(j, i, IndicesArray, ValuesArray)
                    i -= 1
                Else
                    j += 1
                End If
            Loop
        Catch ex As Exception
            TransferError(ex, Name & ".SortConfig")
        End Try
    End Sub
    ''' <summary>
    ''' SortConfig compares column 2 with a datapoint index. All four columns and the value must
    ''' move together, or a value would end up paired with another row's indices.
    ''' </summary>
    Private Sub SwapValues(ByVal i As Integer, ByVal j As Integer, ByRef IndicesArray As Array, ByRef ValuesArray As Array)
        Dim vtemp As Object
        vtemp = IndicesArray.GetValue(j, 0)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 0), j, 0)
        IndicesArray.SetValue(vtemp, i, 0)
        vtemp = IndicesArray.GetValue(j, 1)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 1), j, 1)
        IndicesArray.SetValue(vtemp, i, 1)
        vtemp = IndicesArray.GetValue(j, 2)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 2), j, 2)
        IndicesArray.SetValue(vtemp, i, 2)
        vtemp = IndicesArray.GetValue(j, 3)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 3), j, 3)
        IndicesArray.SetValue(vtemp, i, 3)
        vtemp = ValuesArray.GetValue(j)
        ValuesArray.SetValue(ValuesArray.GetValue(i), j)
        ValuesArray.SetValue(vtemp, i)
    End Sub
    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Dim s As String
        Try
            ' And binds tighter than OrElse. A Shelf or Slot edit prompts whether or not the unit
            ' is local, while a Rack edit prompts only for a non-local unit.
            If Not UnitIsLocal And Rack.IsEdited OrElse Shelf.IsEdited OrElse Slot.IsEdited Then
                s = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                s = s & "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                s = s & "You will not be able to Undo last changes. Proceed?"
                If MsgBox(s, MsgBoxStyle.Critical Or MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    ' Cancel keeps whatever value was passed in when OK is chosen.
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If
        Catch ex As Exception
            ' On any error the configuration is not cancelled and no location update is requested.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

#End Region

    Private Sub RcvTestByte_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RcvByte1.TextChanged, RcvByte2.TextChanged, RcvByte3.TextChanged, RcvByte4.TextChanged, RcvByte5.TextChanged, RcvByte6.TextChanged, RcvByte7.TextChanged
        Dim ctl As valrevexLabel
        Try
            ctl = DirectCast(sender, valrevexLabel)
            ' Disabled or blank labels keep their current colour. "-" restores the default colour
            ' and any other text highlights the label.
            If Not ctl.valrevexDisableText Then 'making sure that ctl is not disabled before coloring it.
                If ctl.Text <> "" Then 'making sure that ctl is not blank before coloring it.
                    If ctl.Text <> "-" Then
                        ctl.BackColor = Color.LightSkyBlue 'color the datapoint
                    Else
                        ctl.BackColor = SystemColors.Control 'color the datapoint
                    End If
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".RcvTestByte1_TextChanged")
        End Try
    End Sub

    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        'change the visible part of form to match selected tab and select appropriate selected datapoint
        Dim j As Integer, t As TabPage
        Try
            j = MainTabControl.SelectedIndex
            Cursor = Cursors.WaitCursor
            t = MainTabControl.TabPages(j)
            t.Visible = False 'needed to hide the tab before accessing controls within it, because otherwise an error can be thrown for SelectedCollectionIndex < 0.
            Select Case j
                ' The Status tab must stay at index 3 and be the last tab. Jvt_CheckedChanged only
                ' acts when SelectedIndex equals TabPages.Count - 1.
                Case 3
                    'User clicked the Status tab.
                    jvslots_Changed(Nothing, Nothing) 'update ValidSlots Combobox by calling jvslots_Changed.
                    Jvt_CheckedChanged(Nothing, Nothing)
                Case 0
                    'User clicked the Interface tab.
                    SelectedCollectionIndex = j
                    ' Refreshes field enabling for each module's current slot. DpArrayIndex 0, 1
                    ' and 2 of these combos select the S, R and Q field groups.
                    Slot_Changed(SlotS, Nothing)
                    Slot_Changed(SlotR, Nothing)
                    Slot_Changed(SlotQ, Nothing)
                Case Else
                    SelectedCollectionIndex = j
            End Select
            t.Visible = True
            Cursor = Cursors.Default
        Catch ex As Exception
            TransferError(ex, "MainTab Changed")
        End Try
    End Sub

    Private Sub Jvt_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            HideAllSlots() 'deselect all selected datapoints.
            ' Collections follow the Status tab's own index: with the tab at 3, Jvt1 selects
            ' collection 3 and Jvt7 selects 9. If none is checked, nothing stays selected after
            ' HideAllSlots.
            If MainTabControl.SelectedIndex = MainTabControl.TabPages.Count - 1 Then
                'Status tab is selected.
                If Jvt1.Checked Then
                    SelectedCollectionIndex = MainTabControl.SelectedIndex 'select related datapoints.
                ElseIf Jvt2.Checked Then
                    SelectedCollectionIndex = MainTabControl.SelectedIndex + 1 'select related datapoints.
                ElseIf Jvt3.Checked Then
                    SelectedCollectionIndex = MainTabControl.SelectedIndex + 2 'select related datapoints.
                ElseIf Jvt4.Checked Then
                    SelectedCollectionIndex = MainTabControl.SelectedIndex + 3 'select related datapoints.
                ElseIf Jvt5.Checked Then
                    SelectedCollectionIndex = MainTabControl.SelectedIndex + 4 'select related datapoints.
                ElseIf Jvt6.Checked Then
                    SelectedCollectionIndex = MainTabControl.SelectedIndex + 5 'select related datapoints.
                ElseIf Jvt7.Checked Then
                    SelectedCollectionIndex = MainTabControl.SelectedIndex + 6 'select related datapoints.
                Else
                    'do nothing
                End If
            End If
        Catch ex As Exception
            TransferError(ex, "Jvt Changed")
        End Try
    End Sub

    Private Sub Slot_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlotS.TextChanged, SlotR.TextChanged, SlotQ.TextChanged
        Dim ctl As valrevexComboBox
        Dim NoSTSSelected As Boolean
        Try
            ctl = DirectCast(sender, valrevexComboBox)
            ' Empty text leaves every field as it was. " -, -" is the no-slot entry and greys that
            ' module's output, priority, force, Soy and threshold fields.
            If ctl.Text = "" Then Exit Sub
            ShowVT() 'enable TextBoxes properly to match selected device type (DS3 or DS1).
            ' ShowStatus and ShowVts take a 1-based module number, hence the + 1.
            ShowStatus(ctl.valrevexDpArrayIndex + 1, ctl.Text) 'enable TextBoxes properly to match selected device type (DS3 or DS1).
            ShowVts(ctl.valrevexDpArrayIndex + 1, ctl.Text) 'enable TextBoxes properly to match selected device type (DS3 or DS1).
            NoSTSSelected = ctl.Text = " -, -"
            'enable TextBoxes properly to match selected device type (DS3 or DS1).
            Select Case ctl.valrevexDpArrayIndex
                Case 0
                    OutputS.valrevexDisableText = NoSTSSelected
                    PriorityS.valrevexDisableText = NoSTSSelected
                    ForceS.valrevexDisableText = NoSTSSelected
                    SoyS.valrevexDisableText = NoSTSSelected
                    ThreshS.valrevexDisableText = NoSTSSelected
                Case 1
                    OutputR.valrevexDisableText = NoSTSSelected
                    PriorityR.valrevexDisableText = NoSTSSelected
                    ForceR.valrevexDisableText = NoSTSSelected
                    SoyR.valrevexDisableText = NoSTSSelected
                    ThreshR.valrevexDisableText = NoSTSSelected
                Case 2
                    OutputQ.valrevexDisableText = NoSTSSelected
                    PriorityQ.valrevexDisableText = NoSTSSelected
                    ForceQ.valrevexDisableText = NoSTSSelected
                    SoyQ.valrevexDisableText = NoSTSSelected
                    ThreshQ.valrevexDisableText = NoSTSSelected
            End Select
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This combo's own module is passed as -1, so its current choice never blocks its own list.
    ''' For the other two, the value is the number after the comma less one, e.g. text ending ",4"
    ''' gives 3. It is -1 when nothing is chosen or there is no comma.
    ''' </summary>
    Private Sub SlotS_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlotS.DropDown
        Dim spnum As Integer, snum As Integer, pos As Integer
        Try
            'determine what is selected for other two slots when slot dropdown is opened.
            If SlotR.Text = " -, -" Then
                snum = -1
            Else
                pos = SlotR.Text.IndexOf(",") 'find position of the comma
                If pos > 0 Then
                    snum = CInt(SlotR.Text.Substring(pos + 1)) - 1
                Else
                    snum = -1
                End If
            End If
            If SlotQ.Text = " -, -" Then
                spnum = -1
            Else
                pos = SlotQ.Text.IndexOf(",") 'find position of the comma
                If pos > 0 Then
                    spnum = CInt(SlotQ.Text.Substring(pos + 1)) - 1
                Else
                    spnum = -1
                End If
            End If
            FillList(sender, -1, snum, spnum)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' This combo's own module is passed as -1. The S and Q choices are parsed as in
    ''' SlotS_DropDown.
    ''' </summary>
    Private Sub SlotR_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlotR.DropDown
        Dim spnum As Integer, fsnum As Integer, pos As Integer
        Try
            'determine what is selected for other two slots when slot dropdown is opened.
            If SlotS.Text = " -, -" Then
                fsnum = -1
            Else
                pos = SlotS.Text.IndexOf(",") 'find position of the comma
                If pos > 0 Then
                    fsnum = CInt(SlotS.Text.Substring(pos + 1)) - 1
                Else
                    fsnum = -1
                End If
            End If
            If SlotQ.Text = " -, -" Then
                spnum = -1
            Else
                pos = SlotQ.Text.IndexOf(",") 'find position of the comma
                If pos > 0 Then
                    spnum = CInt(SlotQ.Text.Substring(pos + 1)) - 1
                Else
                    spnum = -1
                End If
            End If
            FillList(sender, fsnum, -1, spnum)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' This combo's own module is passed as -1 when calling FillList.
    ''' </summary>
    Private Sub SlotQ_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlotQ.DropDown
        Dim pos As Integer, fsnum As Integer, fpsnum As Integer
        'determine what is selected for other two slots when slot dropdown is opened.
        Try
            If SlotS.Text = " -, -" Then
                fpsnum = -1
            Else
                pos = SlotS.Text.IndexOf(",") 'find position of the comma
                If pos > 0 Then
                    fpsnum = CInt(SlotS.Text.Substring(pos + 1)) - 1
                Else
                    fpsnum = -1
                End If
            End If
            If SlotR.Text = " -, -" Then
                fsnum = -1
            Else
                pos = SlotR.Text.IndexOf(",") 'find position of the comma
                If pos > 0 Then
                    fsnum = CInt(SlotR.Text.Substring(pos + 1)) - 1
                Else
                    fsnum = -1
                End If
            End If
            FillList(sender, fpsnum, fsnum, -1)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Only slots 1 to 6 are ever offered. A slot taken by one module blocks itself and its two
    ''' neighbours for the other two modules. Example: opening S with R at index 3 and Q at index 6
    ''' leaves S with slot 1 only.
    ''' </summary>
    Private Sub FillList(ByVal sender As Object, ByVal S As Integer, ByVal R As Integer, ByVal Q As Integer)
        'This private method takes in a combo box, skips that combo box, and it takes in a slot number for each of the other comboboxes that it does not skips.
        'The method examines slots in ValidSlots Combobox, eliminating the ones that the other combo boxes (than ctl) have taken and also those slots next to them.
        'The method populates a combobox.
        Dim k As Integer
        ' A nonzero entry in a Slot array marks a slot held by that module, with value equal to
        ' the slot index. Temp entries start at their own index and are zeroed when another module
        ' blocks them.
        Dim SSlot(7) As Integer, Rslot(7) As Integer, Qslot(7) As Integer, TempS(7) As Integer, TempR(7) As Integer, TempQ(7) As Integer
        Dim ctl As valrevexComboBox
        Try
            ctl = DirectCast(sender, valrevexComboBox)
            For k = 0 To 6
                SSlot(k) = 0
                Rslot(k) = 0
                Qslot(k) = 0
                TempS(k) = k 'Temp(i) = i to reset that slot back to usable
                TempR(k) = k
                TempQ(k) = k
            Next

            SSlot(0) = 1 'Slot # that is not used, is equal to 0
            Rslot(0) = 1 'Slot # that is not used, is equal to 0
            Qslot(0) = 1 'Slot # that is not used, is equal to 0

            If S > -1 Then SSlot(S) = S 'This is the slot # that is already taken. Slot value = Slot#
            If R > -1 Then Rslot(R) = R 'This is the slot # that is already taken. Slot value = Slot#
            If Q > -1 Then Qslot(Q) = Q 'This is the slot # that is already taken. Slot value = Slot#

            For k = 1 To 6
                'if slot & k-1 or k+1 is already taken, then make it not valid for the other modules
                'repeat the same thing for other modules
                If SSlot(k) <> 0 Then
                    TempR(k) = 0
                    TempQ(k) = 0
                    ' Keeps the blocked neighbours inside 1 to 6, so index 0 is never touched.
                    If k > 1 Then 'not slot1
                        TempR(k - 1) = 0
                        TempQ(k - 1) = 0
                    End If
                    If k < 6 Then 'not slot 6
                        TempR(k + 1) = 0
                        TempQ(k + 1) = 0
                    End If
                End If
                If Rslot(k) <> 0 Then
                    TempS(k) = 0
                    TempQ(k) = 0
                    If k > 1 Then 'not slot1
                        TempS(k - 1) = 0
                        TempQ(k - 1) = 0
                    End If
                    If k < 6 Then 'not slot 6
                        TempS(k + 1) = 0
                        TempQ(k + 1) = 0
                    End If
                End If
                If Qslot(k) <> 0 Then
                    TempS(k) = 0
                    TempR(k) = 0
                    If k > 1 Then 'not slot1
                        TempS(k - 1) = 0
                        TempR(k - 1) = 0
                    End If
                    If k < 6 Then 'not slot 6
                        TempS(k + 1) = 0
                        TempR(k + 1) = 0
                    End If
                End If
            Next

            For k = 1 To 6
                ' A slot stays in a module's list if that module holds it or no other module
                ' blocks it.
                If (SSlot(k) = 0) And (TempS(k) <> 0) Then SSlot(k) = TempS(k)
                If (Rslot(k) = 0) And (TempR(k) <> 0) Then Rslot(k) = TempR(k)
                If (Qslot(k) = 0) And (TempQ(k) <> 0) Then Qslot(k) = TempQ(k)
            Next
            SSlot(0) = 1 'Slot # that is not used, is equal to 0
            Rslot(0) = 1 'Slot # that is not used, is equal to 0
            Qslot(0) = 1 'Slot # that is not used, is equal to 0

            ctl.Items.Clear()
            ' " -, -" is always the first item, so a module can be cleared. ValidSlots must hold
            ' at least seven items, since item k is copied for k up to 6.
            ctl.Items.Add(" -, -")
            For k = 1 To 6
                ' The sender must be SlotS, SlotR or SlotQ, otherwise the list holds only " -, -".
                If ctl Is SlotS And SSlot(k) <> 0 Then ctl.Items.Add(ValidSlots.Items.Item(k))
                If ctl Is SlotR And Rslot(k) <> 0 Then ctl.Items.Add(ValidSlots.Items.Item(k))
                If ctl Is SlotQ And Qslot(k) <> 0 Then ctl.Items.Add(ValidSlots.Items.Item(k))
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Stat_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Vts1.TextChanged, Vts2.TextChanged, Vts3.TextChanged, Vts4.TextChanged, Vts5.TextChanged, Vts6.TextChanged, Vts7.TextChanged
        Dim ctl As valrevexLabel
        Dim s As String
        Try
            ctl = DirectCast(sender, valrevexLabel)
            If ctl.Text = "" Then Exit Sub
            ' The field's 1-based number is matched as a substring of each slot text. Only the
            ' first combo containing it, checked S then R then Q, is refreshed.
            s = (ctl.valrevexDpArrayIndex + 1).ToString
            If SlotS.Text.IndexOf(s) > -1 Then
                ShowStatus(1, SlotS.Text)
            ElseIf SlotR.Text.IndexOf(s) > -1 Then
                ShowStatus(2, SlotR.Text)
            ElseIf SlotQ.Text.IndexOf(s) > -1 Then
                ShowStatus(3, SlotQ.Text)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Status_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VtStatus1.TextChanged, VtStatus2.TextChanged, VtStatus3.TextChanged, VtStatus4.TextChanged, VtStatus5.TextChanged, VtStatus6.TextChanged, VtStatus7.TextChanged
        'This Event is called whenever the Alignment or Line Code textboxes change.
        Dim ctl As valrevexLabel
        Dim NoJtSelected As Boolean, AISR As Boolean, RDIR As Boolean
        Try
            ctl = DirectCast(sender, valrevexLabel)
            ' Empty text leaves the error fields as they were. Local BER and count grey out on "-"
            ' or an AIS/"ointer" status; far-end ones also grey out on RDI.
            If ctl.Text = "" Then Exit Sub
            NoJtSelected = (ctl.Text = "-") Or (ctl.Text = "")
            AISR = ((ctl.Text.IndexOf("AIS") > -1) Or (ctl.Text.IndexOf("ointer") > -1)) 'alarm status = "AIS (Received)" or "AIS (Inserted)
            RDIR = ctl.Text.IndexOf("RDI") > -1 'alarm status = "RDI"
            'enable TextBoxes properly to match selected device type (DS3 or DS1)
            Select Case ctl.valrevexDpArrayIndex
                Case 0
                    LocBer1.valrevexDisableText = NoJtSelected Or AISR
                    LocCount1.valrevexDisableText = NoJtSelected Or AISR
                    FarBer1.valrevexDisableText = NoJtSelected Or AISR Or RDIR
                    FarCount1.valrevexDisableText = NoJtSelected Or AISR Or RDIR
                Case 1
                    LocBer2.valrevexDisableText = NoJtSelected Or AISR
                    LocCount2.valrevexDisableText = NoJtSelected Or AISR
                    FarBer2.valrevexDisableText = NoJtSelected Or AISR Or RDIR
                    FarCount2.valrevexDisableText = NoJtSelected Or AISR Or RDIR
                Case 2
                    LocBer3.valrevexDisableText = NoJtSelected Or AISR
                    LocCount3.valrevexDisableText = NoJtSelected Or AISR
                    FarBer3.valrevexDisableText = NoJtSelected Or AISR Or RDIR
                    FarCount3.valrevexDisableText = NoJtSelected Or AISR Or RDIR
                Case 3
                    LocBer4.valrevexDisableText = NoJtSelected Or AISR
                    LocCount4.valrevexDisableText = NoJtSelected Or AISR
                    FarBer4.valrevexDisableText = NoJtSelected Or AISR Or RDIR
                    FarCount4.valrevexDisableText = NoJtSelected Or AISR Or RDIR
                Case 4
                    LocBer5.valrevexDisableText = NoJtSelected Or AISR
                    LocCount5.valrevexDisableText = NoJtSelected Or AISR
                    FarBer5.valrevexDisableText = NoJtSelected Or AISR Or RDIR
                    FarCount5.valrevexDisableText = NoJtSelected Or AISR Or RDIR
                Case 5
                    LocBer6.valrevexDisableText = NoJtSelected Or AISR
                    LocCount6.valrevexDisableText = NoJtSelected Or AISR
                    FarBer6.valrevexDisableText = NoJtSelected Or AISR Or RDIR
                    FarCount6.valrevexDisableText = NoJtSelected Or AISR Or RDIR
                Case 6
                    LocBer7.valrevexDisableText = NoJtSelected Or AISR
                    LocCount7.valrevexDisableText = NoJtSelected Or AISR
                    FarBer7.valrevexDisableText = NoJtSelected Or AISR Or RDIR
                    FarCount7.valrevexDisableText = NoJtSelected Or AISR Or RDIR
            End Select
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ShowVT()
        'This method enables or disables outputs for correct DS3 or DS1 based on the Module type (STS, RT, and SA)
        Dim s As String, disable As Boolean
        Try
            ' A VT group is enabled when its digit appears anywhere in the three slot texts. " -,
            ' -" has no digits, so with no slot chosen all seven groups are greyed. Example: a
            ' slot text containing 3 enables Vt3.
            s = SlotS.Text & SlotR.Text & SlotQ.Text
            'based on the selected card types, VTs show or hide
            disable = s.IndexOf("1") <= -1
            ' The disable flags are set before the recolour and status calls.
            ' RcvTestByte_TextChanged skips disabled labels, and Status_TextChanged reapplies the
            ' error-field states from the current alarm text.
            Vt1.valrevexDisableText = disable
            VtStatus1.valrevexDisableText = disable
            XmtByte1.valrevexDisableText = disable
            RcvByte1.valrevexDisableText = disable
            RcvTestByte_TextChanged(RcvByte1, Nothing) 'to make sure that datapoint colored depending on item status.
            Status_TextChanged(VtStatus1, Nothing)

            disable = s.IndexOf("2") <= -1
            Vt2.valrevexDisableText = disable
            VtStatus2.valrevexDisableText = disable
            XmtByte2.valrevexDisableText = disable
            RcvByte2.valrevexDisableText = disable
            RcvTestByte_TextChanged(RcvByte2, Nothing) 'to make sure that datapoint colored depending on item status.
            Status_TextChanged(VtStatus2, Nothing)

            disable = s.IndexOf("3") <= -1
            Vt3.valrevexDisableText = disable
            VtStatus3.valrevexDisableText = disable
            XmtByte3.valrevexDisableText = disable
            RcvByte3.valrevexDisableText = disable
            RcvTestByte_TextChanged(RcvByte3, Nothing)
            Status_TextChanged(VtStatus3, Nothing)

            disable = s.IndexOf("4") <= -1
            Vt4.valrevexDisableText = disable
            VtStatus4.valrevexDisableText = disable
            XmtByte4.valrevexDisableText = disable
            RcvByte4.valrevexDisableText = disable
            RcvTestByte_TextChanged(RcvByte4, Nothing)
            Status_TextChanged(VtStatus4, Nothing)

            disable = s.IndexOf("5") <= -1
            Vt5.valrevexDisableText = disable
            VtStatus5.valrevexDisableText = disable
            XmtByte5.valrevexDisableText = disable
            RcvByte5.valrevexDisableText = disable
            RcvTestByte_TextChanged(RcvByte5, Nothing)
            Status_TextChanged(VtStatus5, Nothing)

            disable = s.IndexOf("6") <= -1
            Vt6.valrevexDisableText = disable
            VtStatus6.valrevexDisableText = disable
            XmtByte6.valrevexDisableText = disable
            RcvByte6.valrevexDisableText = disable
            RcvTestByte_TextChanged(RcvByte6, Nothing)
            Status_TextChanged(VtStatus6, Nothing)

            disable = s.IndexOf("7") <= -1
            Vt7.valrevexDisableText = disable
            VtStatus7.valrevexDisableText = disable
            XmtByte7.valrevexDisableText = disable
            RcvByte7.valrevexDisableText = disable
            RcvTestByte_TextChanged(RcvByte7, Nothing)
            Status_TextChanged(VtStatus7, Nothing)
        Catch ex As Exception
            TransferError(ex, "Show VT")
        End Try
    End Sub
End Class
