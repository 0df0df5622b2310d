' Drives the IPSU unit screen. When a unit is assigned, the screen shows or hides the Tbos tab
' depending on whether the unit is local, relabels the alarm controls for SDH or SONET framing,
' and keeps the subnet, DNS and gateway fields in step with a checkbox. The Tbos part has two
' sides. On the setup side, 16 ring/node pairs are edited, and a node field is disabled while its
' ring is 0. On the display side, a combo box lists the 16 elements, and selecting one points the
' indicator controls at that element's array index. The shared flag isChangedTbosValue links the
' two sides: edits set it, FillElementComboBox rebuilds the list only while it is set and then
' clears it, and Cancel clears it. Most methods swallow exceptions silently, while Unit set and
' ConfigureDone pass them to TransferError.
Imports System.Net
Imports VALREVEX.Service.Enums
Imports VALREVEX.Service.Extensions
Imports System.Drawing
Imports System.Windows.Forms

Partial Public Class IPSU
    Inherits UnitBaseControl

    Public Event CheckedChanged(ByVal Sender As System.Object, ByVal e As System.EventArgs, ByVal Index As Integer)

#Region " Properties "

    <CLSCompliant(False)> _
    Protected Overrides Property Unit() As Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal value As Service.Data.IUnit)
            ' The tab control stays hidden while the tabs and labels are rebuilt. Because Exit
            ' Property still runs Finally, a Nothing unit leaves the tab control hidden.
            Try
                MainTabControl.Visible = False
                lblUnitName.Text = "IPSU loading..."
                MyBase.Unit = value

                If value Is Nothing Then Exit Property
                lblUnitName.Text = "IP Service (86434-" & UnitOption.ToString("00") & ")"

                If value.IsLocal Then
                    ' The tab count tells whether TabTbos is already present: with 2 pages it is
                    ' missing, so a local unit gets it appended as the third page, at index 2.
                    If MainTabControl.TabPages.Count < 3 Then
                        MainTabControl.TabPages.Add(TabTbos)                ' add configuration tab only to TXC
                    End If
                Else
                    ' For a remote unit, the selection is read before removal. If the user was on
                    ' the Tbos tab (index 2), the selection goes back to the first tab. For
                    ' example, index 2 becomes 0, while index 1 is left unchanged.
                    If MainTabControl.TabPages.Count > 2 Then
                        Dim indx As Integer = MainTabControl.SelectedIndex
                        MainTabControl.TabPages.Remove(TabTbos)

                        If indx <> 1 Then
                            MainTabControl.SelectedIndex = 0
                        End If
                    End If
                End If

                ' The three SDH formats get SDH labels; every other format, including any value
                ' not listed, falls to SONET.
                Select Case value.FibreDataFormat
                    Case FibreFormats.sdh, FibreFormats.sdh16, FibreFormats.sdh4
                        ShowSdh()
                    Case Else
                        ShowSonet()
                End Select

                ' The address fields are reapplied after the new unit is loaded, so their disabled
                ' state follows the checkbox's current state.
                IPAddressCheckedChanged(LocalIPtoset.valrevexIsChecked)
            Catch Ex As Exception
                TransferError(Ex, "Unit set")
            Finally
                ' This runs even after an exception, so the tabs reappear for any non-Nothing
                ' unit, even if part of the setup failed.
                MainTabControl.Visible = (value IsNot Nothing)
            End Try
        End Set
    End Property
#End Region

    ''' <summary>
    ''' After the base cancel, the pending Tbos change flag is dropped, so a later
    ''' FillElementComboBox keeps the existing list instead of rebuilding it.
    ''' </summary>
    Protected Overrides Sub Cancel()
        Try
            MyBase.Cancel()
            If isChangedTbosValue Then
                isChangedTbosValue = False
            End If
            IPAddressCheckedChanged(LocalIPtoset.valrevexIsChecked)
        Catch
        End Try
    End Sub
    Protected Overrides Sub Undo(ByRef IndicesArray As Array, ByRef ValuesArray As Array)
        Try
            MyBase.Undo(IndicesArray, ValuesArray)
            ' If Tbos values changed and the Tbos tab is showing, the undo may have restored
            ' different ring/node values, so the element list is rebuilt.
            If isChangedTbosValue AndAlso MainTabControl.SelectedIndex = 2 Then FillElementComboBox()
            IPAddressCheckedChanged(LocalIPtoset.valrevexIsChecked)
        Catch
        End Try
    End Sub

    <CLSCompliant(False)> _
    Protected Overrides Sub ConfigureDone(ByVal result As ConfigureResult)
        Try
            MyBase.ConfigureDone(result)
            ' The element list is rebuilt only when configuring actually produced a result, the
            ' Tbos tab is selected, and Tbos values have changed since the last rebuild.
            If isChangedTbosValue AndAlso MainTabControl.SelectedIndex = 2 AndAlso result <> ConfigureResult.None Then FillElementComboBox()
            IPAddressCheckedChanged(LocalIPtoset.valrevexIsChecked)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ConfigureDone")
        End Try
    End Sub

    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim SelIndx As Integer = MainTabControl.SelectedIndex
            ' The selected page is hidden during the update so its controls are not redrawn one by
            ' one while the collection index and enable states change.
            Dim selectedtab As TabPage = MainTabControl.TabPages(SelIndx)
            selectedtab.Visible = False
            Me.Cursor = Cursors.WaitCursor
            ' Setting the collection index comes before the per-tab refresh, because the refresh
            ' reads control values that this change may replace.
            SelectedCollectionIndex = SelIndx           ' may invoke unit change

            ' Index 2 is only present for local units, since the Unit setter removes TabTbos
            ' otherwise.
            If SelIndx = 2 Then                         ' tbos tab
                EnableTbosSetupTabControls()
                EnableTbosDisplayTabControls()
            ElseIf SelIndx = 1 Then
                IPAddressCheckedChanged(LocalIPtoset.valrevexIsChecked)
            End If
            Me.Cursor = Cursors.Default
            selectedtab.Visible = True
        Catch
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub LocalStatusChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Color.Equals also compares known-colour identity, so the button shows only when the
            ' alarm colour was set as Color.Yellow, not when an ARGB-equal colour is used.
            Me.AckButton.Visible = SUAlarm.BackColor.Equals(Color.Yellow)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Maps the selected optic rate onto the overhead allocation's rate family. Empty text or any
    ''' tag outside 1 to 5 selects None.
    ''' </summary>
    Private Sub OpticRate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If OpticRate.Text = "" Then
                OverheadAlloc.OpticRate = valrevexOverheadAlloc.OpticRates.None
            Else
                ' ValueTag turns the displayed text into its list tag. For example, a tag of 2
                ' selects OC and a tag of 5 selects STM.
                Select Case OpticRate.ValueTag(OpticRate.Text)
                    Case 1, 2, 3    'data from OpticRate domain list: xx.5 
                        OverheadAlloc.OpticRate = valrevexOverheadAlloc.OpticRates.OC
                    Case 4, 5
                        OverheadAlloc.OpticRate = valrevexOverheadAlloc.OpticRates.STM
                    Case Else
                        OverheadAlloc.OpticRate = valrevexOverheadAlloc.OpticRates.None
                End Select
            End If
        Catch
        End Try
    End Sub

#Region " Other subs/funcs "

    ''' <summary>
    ''' Applies SONET wording to the alarm labels and the Tbos indicators. Both the alarm text and
    ''' the plain text are set, and AutoFreq is enabled here while ShowSdh disables it.
    ''' </summary>
    Private Sub ShowSonet()
        Try
            lblJmuxAlarmStatus.Text = "JMUX"
            lblJIFAlarmStatus.Text = "JIF/SPE/CBW"
            JmuxLeft.Text = "JMUX Left"
            JmuxRight.Text = "JMUX Right"
            AutoFreq.valrevexDisableText = False
            ' vbLf splits each indicator caption over two lines, for example "JMUX" above "Left".
            JmuxLeftTbos.valrevexAlarmText = "JMUX" & vbLf & "Left"
            JmuxRightTbos.valrevexAlarmText = "JMUX" & vbLf & "Right"
            SpeLeftTbos.valrevexAlarmText = "SPE" & vbLf & "Left"
            SpeRightTbos.valrevexAlarmText = "SPE" & vbLf & "Right"
            JmuxLeftTbos.Text = "JMUX" & vbLf & "Left"
            JmuxRightTbos.Text = "JMUX" & vbLf & "Right"
            SpeLeftTbos.Text = "SPE" & vbLf & "Left"
            SpeRightTbos.Text = "SPE" & vbLf & "Right"
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Applies SDH wording to the same controls that ShowSonet sets, so switching formats fully
    ''' overwrites the previous captions.
    ''' </summary>
    Private Sub ShowSdh()
        Try
            lblJmuxAlarmStatus.Text = "STM-1"
            lblJIFAlarmStatus.Text = "TU/TUG/CBW"
            JmuxLeft.Text = "Agg Left"
            JmuxRight.Text = "Agg Right"
            AutoFreq.valrevexDisableText = True
            JmuxLeftTbos.valrevexAlarmText = "Agg" & vbLf & "Left"
            JmuxRightTbos.valrevexAlarmText = "Agg" & vbLf & "Right"
            SpeLeftTbos.valrevexAlarmText = "TUG-3" & vbLf & "Left"
            SpeRightTbos.valrevexAlarmText = "TUG-3" & vbLf & "Right"
            JmuxLeftTbos.Text = "Agg" & vbLf & "Left"
            JmuxRightTbos.Text = "Agg" & vbLf & "Right"
            SpeLeftTbos.Text = "TUG-3" & vbLf & "Left"
            SpeRightTbos.Text = "TUG-3" & vbLf & "Right"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' When the checkbox is checked, the subnet mask, DNS and gateway fields are disabled; when
    ''' unchecked, they are editable.
    ''' </summary>
    Private Sub IPAddressCheckedChanged(ByVal isChecked As Boolean)
        Try
            SubnetMask.valrevexDisableText = isChecked
            DNSIP.valrevexDisableText = isChecked
            GatewayIP.valrevexDisableText = isChecked
        Catch
        End Try
    End Sub

    Private Sub WebButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebButton.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Opens the unit's address with the system's default handler for http URLs. A failure,
            ' such as an unreachable handler, is swallowed, and Finally restores the cursor.
            System.Diagnostics.Process.Start("http://" & LocalIP.Text)
        Catch
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region " Tbos handling "

    Private Sub LocalIP_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim Ipaddr As Integer = 0
            Dim ParsedAddr As IPAddress = Nothing
            ' BitConverter reads the first four address bytes in machine byte order. Text that is
            ' empty or does not parse leaves Ipaddr at 0, which disables the button.
            If LocalIP.Text <> "" AndAlso IPAddress.TryParse(LocalIP.Text, ParsedAddr) Then Ipaddr = BitConverter.ToInt32(ParsedAddr.GetAddressBytes, 0)
            WebButton.Enabled = (Ipaddr <> 0) AndAlso _
                (Ipaddr <> 127 + 256 * 65536)
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Any change in the reported Tbos status text re-evaluates the display side's enable state.
    ''' </summary>
    Private Sub TbosStatusR_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            EnableTbosDisplayTabControls()
        Catch
        End Try
    End Sub

    Private Sub TbosStatus_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            EnableTbosSetupTabControls()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The setup-side state is stored in isEnabledTbosSetup, which TbosRingTextChanged and
    ''' TbosNode_ValueChanged check before marking a change.
    ''' </summary>
    Private Sub EnableTbosSetupTabControls()
        Try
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
            ' When setup is enabled, node fields are not simply enabled: each one follows its ring
            ' value. When setup is disabled, all 16 node fields are disabled.
            If isEnabledTbosSetup Then
                DisableUnassignedNodes()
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
    ''' <summary>
    ''' Disables each node field whose ring reads 0. For example, ring 3 = 0 disables node 3, and
    ''' ring 4 = 2 enables node 4. If a ring's text is not numeric, CInt throws and the nodes after
    ''' it keep their previous state.
    ''' </summary>
    Private Sub DisableUnassignedNodes()
        Try
            TbosNode1.valrevexDisableText = CInt(TbosRing1.Text) = 0
            TbosNode2.valrevexDisableText = CInt(TbosRing2.Text) = 0
            TbosNode3.valrevexDisableText = CInt(TbosRing3.Text) = 0
            TbosNode4.valrevexDisableText = CInt(TbosRing4.Text) = 0
            TbosNode5.valrevexDisableText = CInt(TbosRing5.Text) = 0
            TbosNode6.valrevexDisableText = CInt(TbosRing6.Text) = 0
            TbosNode7.valrevexDisableText = CInt(TbosRing7.Text) = 0
            TbosNode8.valrevexDisableText = CInt(TbosRing8.Text) = 0
            TbosNode9.valrevexDisableText = CInt(TbosRing9.Text) = 0
            TbosNode10.valrevexDisableText = CInt(TbosRing10.Text) = 0
            TbosNode11.valrevexDisableText = CInt(TbosRing11.Text) = 0
            TbosNode12.valrevexDisableText = CInt(TbosRing12.Text) = 0
            TbosNode13.valrevexDisableText = CInt(TbosRing13.Text) = 0
            TbosNode14.valrevexDisableText = CInt(TbosRing14.Text) = 0
            TbosNode15.valrevexDisableText = CInt(TbosRing15.Text) = 0
            TbosNode16.valrevexDisableText = CInt(TbosRing16.Text) = 0
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The display side counts as enabled only when the status text is exactly "Enabled". Any other
    ''' text, including an empty one, disables it.
    ''' </summary>
    Private Sub EnableTbosDisplayTabControls()
        Try
            isEnabledTbosDisplay = TbosStatusR.Text = "Enabled"
            lblTbosRateR.Enabled = isEnabledTbosDisplay
            TbosRateR.valrevexDisableText = Not isEnabledTbosDisplay
            lblElementComboBox.Enabled = isEnabledTbosDisplay
            ' When enabled, the list is filled, but it is rebuilt only if the change flag is set.
            If isEnabledTbosDisplay Then
                ElementComboBox.Enabled = isEnabledTbosDisplay
                FillElementComboBox()
            Else
                ' When disabled, the list is cleared and the flag is set, so the next enable
                ' rebuilds all 16 entries rather than showing an empty box.
                ElementComboBox.Items.Clear()
                ElementComboBox.Enabled = isEnabledTbosDisplay
                isChangedTbosValue = True
            End If
            lblElemNumber.Enabled = isEnabledTbosDisplay
            If isEnabledTbosDisplay Then
                ' "01" matches the first entry, which FillElementComboBox selects after a rebuild.
                ElementNumber.Text = "01"
            Else
                ElementNumber.Text = "-"
            End If
            ElementNumber.Enabled = isEnabledTbosDisplay
            lblTbosRingR.Enabled = isEnabledTbosDisplay
            lblTbosNodeR.Enabled = isEnabledTbosDisplay
            TbosRingR.valrevexDisableText = Not isEnabledTbosDisplay
            TbosNodeR.valrevexDisableText = Not isEnabledTbosDisplay
            ' The network element indicators are disabled whenever the display side is not
            ' enabled.
            UpdateNetworkElementView(Not isEnabledTbosDisplay)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Sets the disabled state of the 14 network element indicators, then matches the 18 Tbos
    ''' labels to MinorTbos.
    ''' </summary>
    Private Sub UpdateNetworkElementView(ByVal isDisabled As Boolean)
        Try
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
            ' The colour is read only after MinorTbos has been updated, so the labels take on its
            ' enabled or disabled background.
            UpdateTbosLblsBackColor(MinorTbos.BackColor)
        Catch
        End Try
    End Sub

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
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the element list from the 16 setup ring/node values, only when the change flag is
    ''' set. Otherwise the current list and selection are kept.
    ''' </summary>
    Private Sub FillElementComboBox()
        Try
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
                ' After Clear the index is -1, so selecting 0 changes it and raises the combo's
                ' SelectedIndexChanged.
                ElementComboBox.SelectedIndex = 0
                ' The flag is cleared only after all 16 entries are added. If a conversion throws
                ' partway through, the flag stays set and the next call tries again.
                isChangedTbosValue = False
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Builds one list entry. For example, element 3 with ring 2 and node 5 gives "Element# 03
    ''' Ring# 2   Node# 5". With ring 0 it gives "Element# 03   Unassigned", and the node is
    ''' ignored.
    ''' </summary>
    Private Function GetString(ByVal elemNum As Short, ByVal elemRing As Integer, ByVal elemNode As Integer) As String
        Try
            Dim str As String = ""
            If elemRing <> 0 Then
                str = "Element# " & elemNum.ToString("00") & "   Ring# " & elemRing.ToString & "   Node# " & elemNode.ToString
            Else
                str = "Element# " & elemNum.ToString("00") & "   Unassigned"
            End If
            Return str
        Catch
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' The zero-based combo index becomes a one-based two-digit number, so index 4 shows "05". An
    ''' index of -1, after the list is cleared, shows "00".
    ''' </summary>
    Private Sub SelectedElementChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim ElementIndex As Integer = ElementComboBox.SelectedIndex
            ElementNumber.Text = Format(ElementIndex + 1, "00")
            ' Every display control is pointed at the same element's position in its data array,
            ' so they all show one element together.
            TbosRingR.valrevexDpArrayIndex = ElementIndex
            TbosNodeR.valrevexDpArrayIndex = ElementIndex

            MinorTbos.valrevexDpArrayIndex = ElementIndex
            SyncLeftTbos.valrevexDpArrayIndex = ElementIndex
            MajorTbos.valrevexDpArrayIndex = ElementIndex
            PowerTbos.valrevexDpArrayIndex = ElementIndex
            ChannelLeftTbos.valrevexDpArrayIndex = ElementIndex
            JmuxLeftTbos.valrevexDpArrayIndex = ElementIndex
            SpeLeftTbos.valrevexDpArrayIndex = ElementIndex
            AisLeftTbos.valrevexDpArrayIndex = ElementIndex
            SyncRightTbos.valrevexDpArrayIndex = ElementIndex
            ChannelRightTbos.valrevexDpArrayIndex = ElementIndex
            JmuxRightTbos.valrevexDpArrayIndex = ElementIndex
            SpeRightTbos.valrevexDpArrayIndex = ElementIndex
            AisRightTbos.valrevexDpArrayIndex = ElementIndex
            LinkTbos.valrevexDpArrayIndex = ElementIndex
            ' Refreshing comes last so the controls load their values with the new array index
            ' already set.
            RefreshGroup()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' A node edit counts as a change only when both the setup and display sides are enabled.
    ''' </summary>
    Private Sub TbosNode_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If isEnabledTbosSetup And isEnabledTbosDisplay Then
                If Not isChangedTbosValue Then
                    isChangedTbosValue = True
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handles edits to any of the 16 ring fields. While setup is enabled, it marks the list for
    ''' rebuild and disables the matching node when the ring is 0.
    ''' </summary>
    Private Sub TbosRingTextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If isEnabledTbosSetup Then
                If Not isChangedTbosValue Then
                    isChangedTbosValue = True
                End If
                Dim isDisabled As Boolean
                ' The sender's control name selects which node to update. For example, TbosRing7
                ' with text "0" disables TbosNode7, and a nonzero value enables it.
                Dim num As Windows.Forms.NumericUpDown = CType(sender, Windows.Forms.NumericUpDown)
                ' If the text is not numeric, CInt throws and the handler ends. The change flag
                ' has already been set by then.
                isDisabled = CInt(num.Text) = 0
                Select Case num.Name
                    Case "TbosRing1"
                        TbosNode1.valrevexDisableText = isDisabled
                    Case "TbosRing2"
                        TbosNode2.valrevexDisableText = isDisabled
                    Case "TbosRing3"
                        TbosNode3.valrevexDisableText = isDisabled
                    Case "TbosRing4"
                        TbosNode4.valrevexDisableText = isDisabled
                    Case "TbosRing5"
                        TbosNode5.valrevexDisableText = isDisabled
                    Case "TbosRing6"
                        TbosNode6.valrevexDisableText = isDisabled
                    Case "TbosRing7"
                        TbosNode7.valrevexDisableText = isDisabled
                    Case "TbosRing8"
                        TbosNode8.valrevexDisableText = isDisabled
                    Case "TbosRing9"
                        TbosNode9.valrevexDisableText = isDisabled
                    Case "TbosRing10"
                        TbosNode10.valrevexDisableText = isDisabled
                    Case "TbosRing11"
                        TbosNode11.valrevexDisableText = isDisabled
                    Case "TbosRing12"
                        TbosNode12.valrevexDisableText = isDisabled
                    Case "TbosRing13"
                        TbosNode13.valrevexDisableText = isDisabled
                    Case "TbosRing14"
                        TbosNode14.valrevexDisableText = isDisabled
                    Case "TbosRing15"
                        TbosNode15.valrevexDisableText = isDisabled
                    Case "TbosRing16"
                        TbosNode16.valrevexDisableText = isDisabled
                End Select
            End If
        Catch
        End Try
    End Sub


#End Region

End Class
