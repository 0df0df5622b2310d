' Runs the SERV unit screen. The Unit setter shows or hides the third tab (TabTbos) depending on
' whether the unit is local. The optic-rate handlers relabel the fibre fields for SONET or SDH.
' The TBOS handlers enable the setup and display controls and build the element combo box from
' sixteen ring/node pairs. Three flags are shared between handlers: isEnabledTbosSetup,
' isEnabledTbosDisplay and isChangedTbosValue. Ring and node edits set isChangedTbosValue, and
' FillElementComboBox rebuilds the list only while it is set, then clears it. Selecting the TBOS
' tab replays the setup handler and then the display handler to resynchronise all of this.
Imports ValrevexControls
Imports valrevexObjects
Imports VALREVEX.Defs
Imports VALREVEX.Service.Extensions

Partial Public Class SERV
    Inherits UnitBaseControl

    ' Override of Unit property
    <CLSCompliant(False)> Protected Overrides Property Unit() As Global.VALREVEX.Service.Data.IUnit
        Get
            ' The getter only passes through the base value; all the screen work happens in the
            ' setter.
            Return MyBase.Unit
        End Get
        Set(value As Global.VALREVEX.Service.Data.IUnit)

            ' The tab control stays hidden while pages are added or removed, and the Finally block
            ' decides whether it reappears.
            Try
                MainTabControl.Visible = False
                lblUnitName.Text = "Unit loading..."

                ' Invoke base functionality
                MyBase.Unit = value

                ' Exit Property inside the Try still runs the Finally, so a Nothing unit leaves
                ' the tabs hidden and the label reading "Unit loading...".
                If value Is Nothing Then
                    Exit Property
                End If

                ' The page-count checks keep this repeatable: a local unit adds TabTbos only when
                ' two pages exist, and a remote unit removes it only when three exist. This relies
                ' on TabTbos being the only page beyond the first two.
                If value.IsLocal Then
                    If (MainTabControl.TabPages.Count < 3) Then
                        MainTabControl.TabPages.Add(TabTbos)
                    End If
                Else
                    If (MainTabControl.TabPages.Count > 2) Then
                        ' The selection is read before removal. If it was anything other than the
                        ' second tab, it resets to the first one; for example, a remote unit
                        ' loaded while TBOS (index 2) was showing lands on index 0.
                        Dim selectedIdx As Integer = MainTabControl.SelectedIndex
                        MainTabControl.TabPages.Remove(TabTbos)
                        If (selectedIdx <> 1) Then
                            MainTabControl.SelectedIndex = 0
                        End If
                    End If
                End If
            Catch ex As Exception
                ' Failures are reported with a context label, and the Finally still restores tab
                ' visibility.
                TransferError(ex, "Unit set")
            Finally
                MainTabControl.Visible = (value IsNot Nothing)
            End Try

        End Set

    End Property

    ' Override that is invoked when undoing the changes
    Protected Overrides Sub Cancel()
        ' The base cancel runs first, then the stale flag is cleared, so the next
        ' FillElementComboBox keeps the current list instead of rebuilding it. Any exception is
        ' swallowed.
        Try
            MyBase.Cancel()

            If Me.isChangedTbosValue Then
                Me.isChangedTbosValue = False
            End If
        Catch
        End Try
    End Sub

    ' Override that is invoked when data is to be updated
    Protected Overrides Sub Undo(ByRef IndicesArray As Array, ByRef ValuesArray As Array)
        Try
            ' After the base undo, the combo is rebuilt at once only while the TBOS tab (index 2)
            ' is showing. Otherwise isChangedTbosValue stays set and the next FillElementComboBox
            ' call does the rebuild.
            MyBase.Undo(IndicesArray, ValuesArray)
            If Me.isChangedTbosValue AndAlso (MainTabControl.SelectedIndex = 2) Then
                Call FillElementComboBox()
            End If
        Catch
        End Try
    End Sub

    ' Override that is invoked when data is updated
    <CLSCompliant(False)> Protected Overrides Sub ConfigureDone(ByVal result As Global.VALREVEX.ConfigureResult)
        Try
            MyBase.ConfigureDone(result)

            ' This has the same tab and flag test as Undo, plus a check that the result is not
            ' Cancel; on Cancel the flag stays set and the rebuild is deferred.
            If Me.isChangedTbosValue AndAlso (MainTabControl.SelectedIndex = 2) AndAlso (result <> Global.VALREVEX.ConfigureResult.Cancel) Then
                ' Fill the element combobox with new values
                Call FillElementComboBox()
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ConfigureDone")
        End Try

    End Sub

    ' User clicked on a tab
    Private Sub MainTabControl_SelectedIndexChanged(sender As Object, e As EventArgs)
        Try
            ' If no tab is selected, index -1 makes TabPages throw; the empty Catch swallows it
            ' and the Finally still restores the cursor.
            Dim currentTabIndex As Integer = MainTabControl.SelectedIndex
            Dim currentTabPage As TabPage = MainTabControl.TabPages(currentTabIndex)

            ' Disable current tab
            currentTabPage.Visible = False
            ' The wait cursor covers the TBOS refresh below, and the Finally resets it to Default
            ' even when something fails.
            Me.Cursor = Cursors.WaitCursor

            ' The tab position is handed to SelectedCollectionIndex before any TBOS handler runs.
            SelectedCollectionIndex = currentTabIndex

            ' Entering the TBOS tab replays both handlers with Nothing arguments. Setup runs first
            ' so isEnabledTbosSetup and the node states are current; then the display handler sets
            ' isEnabledTbosDisplay and may refill the element list.
            If currentTabIndex = 2 Then
                Call TbosStatus_CheckedChanged(Nothing, Nothing)
                Call TbosStatusR_TextChanged(Nothing, Nothing)
            End If

            ' Enable current tab
            currentTabPage.Visible = True
        Catch
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ' Show the ACK button only when a local and unacknowledged status exists
    Private Sub LocalStatusChanged(sender As Object, e As EventArgs) Handles SUAlarm.BackColorChanged
        Try
            ' Color.Equals also compares the known-color identity, so the button appears only when
            ' the back color was set from Color.Yellow itself, not from an equal ARGB value.
            Me.AckButton.Visible = SUAlarm.BackColor.Equals(Color.Yellow)
        Catch
        End Try
    End Sub

    ' OptRate value changed
    Private Sub OpticRate_TextChanged(sender As Object, e As EventArgs) Handles OpticRate.TextChanged
        ' Text changes raised before a unit is loaded are ignored.
        If Unit Is Nothing Then
            Exit Sub
        End If

        Try
            ' Empty text passes 0 instead of a tag lookup, so the rate falls through to whichever
            ' case matches 0.
            If OpticRate.Text = "" Then
                UpdateFibreDependentFields(0)
            Else
                ' The Select Case below matches the tag that ValueTag returns for the displayed
                ' text, not the text itself.
                UpdateFibreDependentFields(OpticRate.ValueTag(OpticRate.Text))
            End If
        Catch
        End Try

    End Sub

    ' OptRate value changed (SonetSdh interlock)
    Private Sub OnOpticRateChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        ' The alert sender supplies the tag lookup for the new Value, so both optic-rate paths end
        ' in the same tag-based update.
        If Unit Is Nothing Then
            Exit Sub
        End If

        Try
            Call UpdateFibreDependentFields(sender.ValueTag(Value))
        Catch ex As Exception
            TransferError(ex, "OnOpticRateChanged")
        End Try
    End Sub

    ' Update SONET/SDH dependent fields
    Private Sub UpdateFibreDependentFields(ByVal opticRate As Integer)

        Try
            ' Note: can only match the SDH/SONET to the tag values, NOT individual optic rates
            Select Case opticRate
                Case OpticRates.SONET_OC3_FLR, OpticRates.SONET_OC12_FLR, OpticRates.SONET_OC48_FLR, OpticRates.SONET_OC192
                    ' SONET optic rate selected
                    OverheadAlloc.OpticRate = valrevexOverheadAlloc.OpticRates.OC
                    ShowSonet()

                Case OpticRates.SDH_STM4_FLR, OpticRates.SDH_STM16_FLR, OpticRates.SDH_STM64_FLR
                    ' SDH optic rate selected
                    OverheadAlloc.OpticRate = valrevexOverheadAlloc.OpticRates.STM
                    ShowSdh()

                Case OpticRates.SERV_FLR
                    ' Dont know SONET or SDH yet, keep the current setting and wait until a statusvalue is available
                    OverheadAlloc.OpticRate = valrevexOverheadAlloc.OpticRates.OC
                    ' OverheadAlloc is set to OC here even when Unit.Sdh() chooses the SDH labels,
                    ' so the overhead mode and the labels can differ for this tag.
                    If Unit IsNot Nothing AndAlso Unit.Sdh() Then
                        ShowSdh()
                    Else
                        ShowSonet()
                    End If

                Case Else
                    ' Unknown tags, including the 0 passed for empty text, clear the overhead
                    ' mode, but the labels still show one of the two modes.
                    OverheadAlloc.OpticRate = valrevexOverheadAlloc.OpticRates.None

                    ' Angle mode: this control supports always SONET or SDH for fibre related fields, but not both at the same time
                    ' As the user configures a new link and before all database values are available in the control (angle mode),
                    ' the control might not be able to determine which mode to acquire yet.
                    'Select the last known mode, if the unit is remote assume SONET unless the link is switched to SDH already.
                    If Unit IsNot Nothing AndAlso Unit.Sdh() Then
                        ShowSdh()
                    Else
                        ShowSonet()
                    End If

            End Select

        Catch ex As Exception
            TransferError(ex, "UpdateFibreDependentFields")
        End Try

    End Sub

    ' Update fields for SONET navigation
    Private Sub ShowSonet()

        Try
            ' ShowSonet and ShowSdh write the same ten controls, so either call fully replaces the
            ' other's wording. Chr(10) splits the TBOS captions onto two lines.
            lblJmuxAlarmStatus.Text = "JMUX"
            lblJIFAlarmStatus.Text = "JIF/SPE/CBW"

            JmuxLeft.Text = "JMUX Left"
            JmuxRight.Text = "JMUX Right"
            JmuxLeftTbos.valrevexAlarmText = "JMUX" & Chr(10) & "Left"
            JmuxRightTbos.valrevexAlarmText = "JMUX" & Chr(10) & "Right"
            SpeLeftTbos.valrevexAlarmText = "SPE" & Chr(10) & "Left"
            SpeRightTbos.valrevexAlarmText = "SPE" & Chr(10) & "Right"
            JmuxLeftTbos.Text = "JMUX" & Chr(10) & "Left"
            JmuxRightTbos.Text = "JMUX" & Chr(10) & "Right"
            SpeLeftTbos.Text = "SPE" & Chr(10) & "Left"
            SpeRightTbos.Text = "SPE" & Chr(10) & "Right"
        Catch
        End Try

    End Sub

    ' Update fields for SDH navigation
    Private Sub ShowSdh()

        Try
            ' Any control relabelled here must also be set in ShowSonet, or switching back would
            ' leave SDH text behind.
            lblJmuxAlarmStatus.Text = "Aggregate"
            lblJIFAlarmStatus.Text = "TU/TUG/CBW"

            JmuxLeft.Text = "Agg Left"
            JmuxRight.Text = "Agg Right"
            JmuxLeftTbos.valrevexAlarmText = "Agg" & Chr(10) & "Left"
            JmuxRightTbos.valrevexAlarmText = "Agg" & Chr(10) & "Right"
            SpeLeftTbos.valrevexAlarmText = "TUG-3" & Chr(10) & "Left"
            SpeRightTbos.valrevexAlarmText = "TUG-3" & Chr(10) & "Right"
            JmuxLeftTbos.Text = "Agg" & Chr(10) & "Left"
            JmuxRightTbos.Text = "Agg" & Chr(10) & "Right"
            SpeLeftTbos.Text = "TUG-3" & Chr(10) & "Left"
            SpeRightTbos.Text = "TUG-3" & Chr(10) & "Right"
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' The display counts as enabled only when the text equals "Enabled"; any other text, including
    ''' empty, disables it.
    ''' </summary>
    Private Sub TbosStatusR_TextChanged(sender As Object, e As EventArgs) Handles TbosStatusR.TextChanged
        Try
            If Unit Is Nothing Then
                Exit Sub
            End If

            isEnabledTbosDisplay = (TbosStatusR.Text = "Enabled")
            lblTbosRateR.Enabled = isEnabledTbosDisplay
            TbosRateR.valrevexDisableText = Not isEnabledTbosDisplay

            lblElementComboBox.Enabled = isEnabledTbosDisplay
            ' Enabling fills the list, which rebuilds only if the flag is set. Disabling clears
            ' the items and sets the flag, so re-enabling rebuilds from the current ring/node
            ' values instead of leaving the combo empty.
            If isEnabledTbosDisplay Then
                ElementComboBox.Enabled = isEnabledTbosDisplay
                Call FillElementComboBox()
            Else
                ElementComboBox.Items.Clear()
                ElementComboBox.Enabled = isEnabledTbosDisplay
                isChangedTbosValue = True
            End If

            lblElemNumber.Enabled = isEnabledTbosDisplay
            ' On enable the number resets to "01" whatever the combo selection is;
            ' SelectedElementChanged overwrites it when the selection moves.
            ElementNumber.Text = IIf(isEnabledTbosDisplay, "01", "-")
            ElementNumber.Enabled = isEnabledTbosDisplay

            lblTbosRingR.Enabled = isEnabledTbosDisplay
            lblTbosNodeR.Enabled = isEnabledTbosDisplay
            TbosRingR.valrevexDisableText = Not isEnabledTbosDisplay
            TbosNodeR.valrevexDisableText = Not isEnabledTbosDisplay

            ' The network element view is disabled exactly when the display is not enabled.
            Call UpdateNetworkElementView(Not isEnabledTbosDisplay)
        Catch
        End Try
    End Sub

    Private Sub TbosStatus_CheckedChanged(sender As Object, e As EventArgs) Handles TbosStatus.CheckedChanged
        Try
            If Unit Is Nothing Then
                Exit Sub
            End If

            ' This flag also gates TbosRingTextChanged and TbosNode_ValueChanged, so they mark the
            ' list stale only while setup is enabled.
            isEnabledTbosSetup = TbosStatus.Checked
            lblTbosRate.Enabled = isEnabledTbosSetup
            TbosRate.valrevexDisableText = Not isEnabledTbosSetup

            lblElement1.Enabled = isEnabledTbosSetup
            lblElement2.Enabled = isEnabledTbosSetup
            lblTbosRing1.Enabled = isEnabledTbosSetup
            lblTbosRing2.Enabled = isEnabledTbosSetup
            lblTbosNode1.Enabled = isEnabledTbosSetup
            lblTbosNode2.Enabled = isEnabledTbosSetup

            TbosRing1.valrevexDisableText = Not isEnabledTbosSetup
            TbosRing2.valrevexDisableText = Not isEnabledTbosSetup
            TbosRing3.valrevexDisableText = Not isEnabledTbosSetup
            TbosRing4.valrevexDisableText = Not isEnabledTbosSetup
            TbosRing5.valrevexDisableText = Not isEnabledTbosSetup
            TbosRing6.valrevexDisableText = Not isEnabledTbosSetup
            TbosRing7.valrevexDisableText = Not isEnabledTbosSetup
            TbosRing8.valrevexDisableText = Not isEnabledTbosSetup
            TbosRing9.valrevexDisableText = Not isEnabledTbosSetup
            TbosRing10.valrevexDisableText = Not isEnabledTbosSetup
            TbosRing11.valrevexDisableText = Not isEnabledTbosSetup
            TbosRing12.valrevexDisableText = Not isEnabledTbosSetup
            TbosRing13.valrevexDisableText = Not isEnabledTbosSetup
            TbosRing14.valrevexDisableText = Not isEnabledTbosSetup
            TbosRing15.valrevexDisableText = Not isEnabledTbosSetup
            TbosRing16.valrevexDisableText = Not isEnabledTbosSetup

            ' With setup enabled, each node follows its ring (ring 0 disables the node); with
            ' setup disabled, all sixteen nodes are disabled.
            If isEnabledTbosSetup Then
                Call DisableUnassignedNodes()
            Else
                TbosNode1.valrevexDisableText = Not isEnabledTbosSetup
                TbosNode2.valrevexDisableText = Not isEnabledTbosSetup
                TbosNode3.valrevexDisableText = Not isEnabledTbosSetup
                TbosNode4.valrevexDisableText = Not isEnabledTbosSetup
                TbosNode5.valrevexDisableText = Not isEnabledTbosSetup
                TbosNode6.valrevexDisableText = Not isEnabledTbosSetup
                TbosNode7.valrevexDisableText = Not isEnabledTbosSetup
                TbosNode8.valrevexDisableText = Not isEnabledTbosSetup
                TbosNode9.valrevexDisableText = Not isEnabledTbosSetup
                TbosNode10.valrevexDisableText = Not isEnabledTbosSetup
                TbosNode11.valrevexDisableText = Not isEnabledTbosSetup
                TbosNode12.valrevexDisableText = Not isEnabledTbosSetup
                TbosNode13.valrevexDisableText = Not isEnabledTbosSetup
                TbosNode14.valrevexDisableText = Not isEnabledTbosSetup
                TbosNode15.valrevexDisableText = Not isEnabledTbosSetup
                TbosNode16.valrevexDisableText = Not isEnabledTbosSetup
            End If

        Catch
        End Try
    End Sub

    Private Sub DisableUnassignedNodes()
        Try
            ' A ring of 0 means the element is unassigned, so its node is disabled. Non-numeric
            ' ring text makes CInt throw, and the empty Catch then leaves that node and every
            ' later one unchanged; for example, bad text in ring 5 updates nodes 1 to 4 only.
            TbosNode1.valrevexDisableText = (CInt(TbosRing1.Text) = 0)
            TbosNode2.valrevexDisableText = (CInt(TbosRing2.Text) = 0)
            TbosNode3.valrevexDisableText = (CInt(TbosRing3.Text) = 0)
            TbosNode4.valrevexDisableText = (CInt(TbosRing4.Text) = 0)
            TbosNode5.valrevexDisableText = (CInt(TbosRing5.Text) = 0)
            TbosNode6.valrevexDisableText = (CInt(TbosRing6.Text) = 0)
            TbosNode7.valrevexDisableText = (CInt(TbosRing7.Text) = 0)
            TbosNode8.valrevexDisableText = (CInt(TbosRing8.Text) = 0)
            TbosNode9.valrevexDisableText = (CInt(TbosRing9.Text) = 0)
            TbosNode10.valrevexDisableText = (CInt(TbosRing10.Text) = 0)
            TbosNode11.valrevexDisableText = (CInt(TbosRing11.Text) = 0)
            TbosNode12.valrevexDisableText = (CInt(TbosRing12.Text) = 0)
            TbosNode13.valrevexDisableText = (CInt(TbosRing13.Text) = 0)
            TbosNode14.valrevexDisableText = (CInt(TbosRing14.Text) = 0)
            TbosNode15.valrevexDisableText = (CInt(TbosRing15.Text) = 0)
            TbosNode16.valrevexDisableText = (CInt(TbosRing16.Text) = 0)
        Catch
        End Try
    End Sub

    Private Sub UpdateNetworkElementView(ByVal isDisabled As Boolean)
        Try
            ' All fourteen display controls take the same disable state, and only then is
            ' MinorTbos's resulting back color copied to the labels.
            MinorTbos.valrevexDisableText = isDisabled
            SyncLeftTbos.valrevexDisableText = isDisabled
            MajorTbos.valrevexDisableText = isDisabled
            PowerTbos.valrevexDisableText = isDisabled
            ChannelLeftTbos.valrevexDisableText = isDisabled
            JmuxLeftTbos.valrevexDisableText = isDisabled
            SpeLeftTbos.valrevexDisableText = isDisabled
            AisLeftTbos.valrevexDisableText = isDisabled
            SyncRightTbos.valrevexDisableText = isDisabled
            ChannelRightTbos.valrevexDisableText = isDisabled
            JmuxRightTbos.valrevexDisableText = isDisabled
            SpeRightTbos.valrevexDisableText = isDisabled
            AisRightTbos.valrevexDisableText = isDisabled
            LinkTbos.valrevexDisableText = isDisabled
            UpdateTbosLblsBackColor(MinorTbos.BackColor)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The eighteen TbosLbl labels all get one color, so they always match each other and the
    ''' MinorTbos color passed in.
    ''' </summary>
    Private Sub UpdateTbosLblsBackColor(ByVal newColor As Color)
        Try
            TbosLbl1.BackColor = newColor
            TbosLbl2.BackColor = newColor
            TbosLbl3.BackColor = newColor
            TbosLbl4.BackColor = newColor
            TbosLbl5.BackColor = newColor
            TbosLbl6.BackColor = newColor
            TbosLbl7.BackColor = newColor
            TbosLbl8.BackColor = newColor
            TbosLbl9.BackColor = newColor
            TbosLbl10.BackColor = newColor
            TbosLbl11.BackColor = newColor
            TbosLbl12.BackColor = newColor
            TbosLbl13.BackColor = newColor
            TbosLbl14.BackColor = newColor
            TbosLbl15.BackColor = newColor
            TbosLbl16.BackColor = newColor
            TbosLbl17.BackColor = newColor
            TbosLbl18.BackColor = newColor
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FillElementComboBox()
        Try
            ' The list is rebuilt only when stale. Item i describes element i+1, the same mapping
            ' SelectedElementChanged uses to turn a combo index into an element number and array
            ' index.
            If isChangedTbosValue Then
                ElementComboBox.Items.Clear()
                ElementComboBox.Items.Add(GetString(1, Convert.ToInt32(TbosRing1.Value), Convert.ToInt32(TbosNode1.Value)))
                ElementComboBox.Items.Add(GetString(2, Convert.ToInt32(TbosRing2.Value), Convert.ToInt32(TbosNode2.Value)))
                ElementComboBox.Items.Add(GetString(3, Convert.ToInt32(TbosRing3.Value), Convert.ToInt32(TbosNode3.Value)))
                ElementComboBox.Items.Add(GetString(4, Convert.ToInt32(TbosRing4.Value), Convert.ToInt32(TbosNode4.Value)))
                ElementComboBox.Items.Add(GetString(5, Convert.ToInt32(TbosRing5.Value), Convert.ToInt32(TbosNode5.Value)))
                ElementComboBox.Items.Add(GetString(6, Convert.ToInt32(TbosRing6.Value), Convert.ToInt32(TbosNode6.Value)))
                ElementComboBox.Items.Add(GetString(7, Convert.ToInt32(TbosRing7.Value), Convert.ToInt32(TbosNode7.Value)))
                ElementComboBox.Items.Add(GetString(8, Convert.ToInt32(TbosRing8.Value), Convert.ToInt32(TbosNode8.Value)))
                ElementComboBox.Items.Add(GetString(9, Convert.ToInt32(TbosRing9.Value), Convert.ToInt32(TbosNode9.Value)))
                ElementComboBox.Items.Add(GetString(10, Convert.ToInt32(TbosRing10.Value), Convert.ToInt32(TbosNode10.Value)))
                ElementComboBox.Items.Add(GetString(11, Convert.ToInt32(TbosRing11.Value), Convert.ToInt32(TbosNode11.Value)))
                ElementComboBox.Items.Add(GetString(12, Convert.ToInt32(TbosRing12.Value), Convert.ToInt32(TbosNode12.Value)))
                ElementComboBox.Items.Add(GetString(13, Convert.ToInt32(TbosRing13.Value), Convert.ToInt32(TbosNode13.Value)))
                ElementComboBox.Items.Add(GetString(14, Convert.ToInt32(TbosRing14.Value), Convert.ToInt32(TbosNode14.Value)))
                ElementComboBox.Items.Add(GetString(15, Convert.ToInt32(TbosRing15.Value), Convert.ToInt32(TbosNode15.Value)))
                ElementComboBox.Items.Add(GetString(16, Convert.ToInt32(TbosRing16.Value), Convert.ToInt32(TbosNode16.Value)))
                ' Clear leaves nothing selected, so choosing index 0 raises SelectedIndexChanged.
                ' SelectedElementChanged then points every display control at element 01.
                ElementComboBox.SelectedIndex = 0
                ' The flag is cleared only after all sixteen items are added; a failure midway
                ' jumps to the Catch and leaves it set, so the next call tries again.
                isChangedTbosValue = False
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Formats one combo entry. For example, element 3, ring 2, node 7 gives "Element# 03   Ring# 2
    ''' Node# 7", while ring 0 gives "Element# 03   Unassigned" and ignores the node.
    ''' </summary>
    Private Function GetString(ByVal elemNum As Int16, ByVal elemRing As Integer, ByVal elemNode As Integer) As String
        Dim strElemInfo As String = ""

        Try
            If (elemRing <> 0) Then
                strElemInfo = ("Element# " & elemNum.ToString("00") & "   Ring# " & elemRing.ToString _
                                & "   Node# " & elemNode.ToString)
            Else
                strElemInfo = ("Element# " & elemNum.ToString("00") & "   Unassigned")
            End If
            Return strElemInfo

        Catch
            Return ""
        End Try
    End Function

    Private Sub SelectedElementChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ElementComboBox.SelectedIndexChanged
        Try
            If Unit Is Nothing Then
                Exit Sub
            End If

            ' The zero-based index becomes a two-digit element number, so index 9 shows "10". The
            ' same index is used as the array index of all sixteen controls before RefreshGroup
            ' runs.
            Dim selectedIndex As Integer = ElementComboBox.SelectedIndex

            ElementNumber.Text = Format(selectedIndex + 1, "00")
            TbosRingR.valrevexDpArrayIndex = selectedIndex
            TbosNodeR.valrevexDpArrayIndex = selectedIndex
            MinorTbos.valrevexDpArrayIndex = selectedIndex
            SyncLeftTbos.valrevexDpArrayIndex = selectedIndex
            MajorTbos.valrevexDpArrayIndex = selectedIndex
            PowerTbos.valrevexDpArrayIndex = selectedIndex
            ChannelLeftTbos.valrevexDpArrayIndex = selectedIndex
            JmuxLeftTbos.valrevexDpArrayIndex = selectedIndex
            SpeLeftTbos.valrevexDpArrayIndex = selectedIndex
            AisLeftTbos.valrevexDpArrayIndex = selectedIndex
            SyncRightTbos.valrevexDpArrayIndex = selectedIndex
            ChannelRightTbos.valrevexDpArrayIndex = selectedIndex
            JmuxRightTbos.valrevexDpArrayIndex = selectedIndex
            SpeRightTbos.valrevexDpArrayIndex = selectedIndex
            AisRightTbos.valrevexDpArrayIndex = selectedIndex
            LinkTbos.valrevexDpArrayIndex = selectedIndex
            ' Update Tbos group
            Call RefreshGroup()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' A node change marks the list stale only when both setup and display are enabled. When the
    ''' display is disabled, the flag was already set by TbosStatusR_TextChanged.
    ''' </summary>
    Private Sub TbosNode_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbosNode1.ValueChanged, TbosNode2.ValueChanged, TbosNode3.ValueChanged, TbosNode4.ValueChanged, TbosNode5.ValueChanged, TbosNode6.ValueChanged, TbosNode7.ValueChanged, TbosNode8.ValueChanged, TbosNode9.ValueChanged, TbosNode10.ValueChanged, TbosNode11.ValueChanged, TbosNode12.ValueChanged, TbosNode13.ValueChanged, TbosNode14.ValueChanged, TbosNode15.ValueChanged, TbosNode16.ValueChanged
        Try
            If Unit Is Nothing Then
                Exit Sub
            End If

            ' The stale flag is not cleared here; only FillElementComboBox and Cancel clear it.
            If isEnabledTbosSetup AndAlso isEnabledTbosDisplay Then
                isChangedTbosValue = True
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Unlike node changes, a ring change marks the list stale whenever setup is enabled, because
    ''' the ring decides whether an element is assigned. It then toggles the paired node, just as
    ''' DisableUnassignedNodes does for all sixteen.
    ''' </summary>
    Private Sub TbosRingTextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Unit Is Nothing Then
                Exit Sub
            End If

            If isEnabledTbosSetup Then
                If Not isChangedTbosValue Then
                    isChangedTbosValue = True
                End If

                Dim isUnassignedElem As Boolean
                ' The sender must be a NumericUpDown whose text parses as an integer; otherwise
                ' the cast or CInt throws into the empty Catch after the flag is already set.
                Dim ringUpDown As NumericUpDown = CType(sender, NumericUpDown)
                isUnassignedElem = (CInt(ringUpDown.Text) = 0)

                ' The pair is found by control name, so TbosRing7 set to 0 disables TbosNode7. A
                ' renamed ring control matches no case and its node is left as it was.
                Select Case ringUpDown.Name
                    Case "TbosRing1"
                        TbosNode1.valrevexDisableText = isUnassignedElem
                    Case "TbosRing2"
                        TbosNode2.valrevexDisableText = isUnassignedElem
                    Case "TbosRing3"
                        TbosNode3.valrevexDisableText = isUnassignedElem
                    Case "TbosRing4"
                        TbosNode4.valrevexDisableText = isUnassignedElem
                    Case "TbosRing5"
                        TbosNode5.valrevexDisableText = isUnassignedElem
                    Case "TbosRing6"
                        TbosNode6.valrevexDisableText = isUnassignedElem
                    Case "TbosRing7"
                        TbosNode7.valrevexDisableText = isUnassignedElem
                    Case "TbosRing8"
                        TbosNode8.valrevexDisableText = isUnassignedElem
                    Case "TbosRing9"
                        TbosNode9.valrevexDisableText = isUnassignedElem
                    Case "TbosRing10"
                        TbosNode10.valrevexDisableText = isUnassignedElem
                    Case "TbosRing11"
                        TbosNode11.valrevexDisableText = isUnassignedElem
                    Case "TbosRing12"
                        TbosNode12.valrevexDisableText = isUnassignedElem
                    Case "TbosRing13"
                        TbosNode13.valrevexDisableText = isUnassignedElem
                    Case "TbosRing14"
                        TbosNode14.valrevexDisableText = isUnassignedElem
                    Case "TbosRing15"
                        TbosNode15.valrevexDisableText = isUnassignedElem
                    Case "TbosRing16"
                        TbosNode16.valrevexDisableText = isUnassignedElem
                End Select
            End If
        Catch

        End Try
    End Sub

End Class
