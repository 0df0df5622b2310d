' Drives the summary, port-details, SFP and QVLAN parts of the Eth1000 screen from the unit's
' paddleboard and module selections and from per-port events. UpdateSummaryView and
' UpdateSummaryTab read the tags of the paddleboard and two module alerts, then enable or disable
' eight ports on the learn, summary, status and security controls. Ports 0–3 follow module A and
' ports 4–7 follow module B. Choosing a port runs Port_CheckChanged, then flipPorta, then
' DisplaySfp; flipPorta points every details control at that port and stores its zero-based index
' in grbPortSel1.Tag. The link-status and SFP event handlers compare their index to that Tag and
' only refresh for the selected port.
Imports ValrevexControls
Imports ValrevexFormats
Imports VALREVEX
Imports VALREVEX.Service
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

<CLSCompliant(False)> Partial Public Class Eth1000
	Inherits UnitBaseControl

	''' <summary>
	''' Skips all updates unless all three alerts exist and their tags are nonzero. Below 4 the
	''' paddleboard tag disables all eight ports. Otherwise a module tag above 3 enables its half.
	''' For example, pdtag 5, mtaga 2 and mtagb 6 disable ports 0–3 and grey their security text,
	''' enable ports 4–7, and set PortMode False for 4–7.
	''' </summary>
	Private Sub UpdateSummaryView(ByVal sender As valrevexAlert)
		Try
			If alertPdlbrd Is Nothing Then Exit Sub

			If alertModA Is Nothing Or alertModB Is Nothing Then Exit Sub

			Dim i, pdtag, mtaga, mtagb As Integer

			pdtag = alertPdlbrd.ValueTag(alertPdlbrd.Value)
			mtaga = alertModA.ValueTag(alertModA.Value)
			mtagb = alertModB.ValueTag(alertModB.Value)

			' A tag of 0 leaves every control exactly as it was, not cleared.
			If pdtag = 0 Or mtaga = 0 Or mtagb = 0 Then Exit Sub

			ValrevexGbeLearn1.Paddleboard = pdtag

			i = 0

			If pdtag < 4 Then
				' The learn control gets -1 for both modules whenever the paddleboard tag is below
				' 4, whatever the module tags are.
				ValrevexGbeLearn1.ModA = -1
				ValrevexGbeLearn1.ModB = -1

				For i = 0 To 7 Step 1
					ValrevexGbeSummary1.PortEnable(i) = False
					ValrevexGbeSummaryEth1.valrevexPortEnabled(i) = False
					ShowStatus(i, False)
				Next i
				SecurityStatus1.valrevexDisableText = True
				SecurityStatus2.valrevexDisableText = True
				SecurityStatus3.valrevexDisableText = True
				SecurityStatus4.valrevexDisableText = True
				SecurityStatus5.valrevexDisableText = True
				SecurityStatus6.valrevexDisableText = True
				SecurityStatus7.valrevexDisableText = True
				SecurityStatus8.valrevexDisableText = True
			Else
				ValrevexGbeLearn1.ModA = mtaga
				ValrevexGbeLearn1.ModB = mtagb

				For i = 0 To 3 Step 1
					ValrevexGbeSummary1.PortEnable(i) = (mtaga > 3)
					ValrevexGbeSummaryEth1.valrevexPortEnabled(i) = (mtaga > 3)
					ShowStatus(i, (mtaga > 3))
				Next i

				SecurityStatus1.valrevexDisableText = (mtaga < 4)
				SecurityStatus2.valrevexDisableText = (mtaga < 4)
				SecurityStatus3.valrevexDisableText = (mtaga < 4)
				SecurityStatus4.valrevexDisableText = (mtaga < 4)

				For i = 4 To 7 Step 1
					ValrevexGbeSummary1.PortEnable(i) = (mtagb > 3)
					ValrevexGbeSummaryEth1.valrevexPortEnabled(i) = (mtagb > 3)
					ShowStatus(i, (mtagb > 3))
				Next i

				SecurityStatus5.valrevexDisableText = (mtagb < 4)
				SecurityStatus6.valrevexDisableText = (mtagb < 4)
				SecurityStatus7.valrevexDisableText = (mtagb < 4)
				SecurityStatus8.valrevexDisableText = (mtagb < 4)

				' The tag-to-mode mapping differs per module, so tag 4 gives False on ports 0–3
				' but True on ports 4–7. Module A tag 5 and module B tags 10 and 11 match no
				' branch, so those ports keep their previous PortMode.
				If mtaga = 4 Or mtaga = 8 Then
					For i = 0 To 3 Step 1
						ValrevexGbeSummary1.PortMode(i) = False
					Next i
				ElseIf mtaga = 6 Or mtaga = 9 Then
					For i = 0 To 3 Step 1
						ValrevexGbeSummary1.PortMode(i) = True
					Next i
				ElseIf mtaga = 7 Then
					For i = 0 To 1 Step 1
						ValrevexGbeSummary1.PortMode(i) = True
					Next i
					For i = 2 To 3 Step 1
						ValrevexGbeSummary1.PortMode(i) = False
					Next i
				ElseIf mtaga = 10 Then
					For i = 0 To 3 Step 1
						ValrevexGbeSummary1.PortMode(i) = False
					Next i
				ElseIf mtaga = 11 Then
					For i = 0 To 3 Step 1
						ValrevexGbeSummary1.PortMode(i) = True
					Next i
				End If

				If mtagb = 4 Or mtagb = 7 Then
					For i = 4 To 7 Step 1
						ValrevexGbeSummary1.PortMode(i) = True
					Next i
				ElseIf mtagb = 5 Or mtagb = 8 Then
					For i = 4 To 5 Step 1
						ValrevexGbeSummary1.PortMode(i) = True
					Next i

					For i = 6 To 7 Step 1

						ValrevexGbeSummary1.PortMode(i) = False

					Next i
				ElseIf mtagb = 6 Or mtagb = 9 Then
					For i = 4 To 7 Step 1
						ValrevexGbeSummary1.PortMode(i) = False
					Next i
				End If
			End If

			' These lines run after either branch. The LAN entries state comes from the raw module
			' tags, so it does not depend on the paddleboard tag.
			ValrevexGbeSummary1.valrevexDisableText = (pdtag < 4)
			grbLearnSetup.Enabled = (pdtag >= 4)
			lblLanEntries.Enabled = (mtaga > 3) Or (mtagb > 3)
			LanEntries.valrevexDisableText = Not lblLanEntries.Enabled
		Catch exp As Exception
			TransferError(exp, Me.Name & ".UpdateSummaryView")
		End Try
	End Sub

	''' <summary>
	''' A port counts as enabled on the learn control only if the paddleboard tag and its module's
	''' tag are both above 3. Value must also equal "Enabled" exactly, with case counted. Idx 0–3
	''' checks module A, 4–7 checks module B, and any other Idx changes nothing.
	''' </summary>
	Private Sub UpdateSummaryTab(ByVal Idx As Integer, ByVal Value As String)
		Try
			Dim doClear As Boolean = (Value = "-")
			Select Case Idx
				Case 0
					ValrevexGbeLearn1.PortEnabled(0) = ((alertPdlbrd.ValueTag(alertPdlbrd.Value) > 3) And (alertModA.ValueTag(alertModA.Value) > 3) And Value = "Enabled")

				Case 1
					ValrevexGbeLearn1.PortEnabled(1) = ((alertPdlbrd.ValueTag(alertPdlbrd.Value) > 3) And (alertModA.ValueTag(alertModA.Value) > 3) And Value = "Enabled")


				Case 2
					ValrevexGbeLearn1.PortEnabled(2) = ((alertPdlbrd.ValueTag(alertPdlbrd.Value) > 3) And (alertModA.ValueTag(alertModA.Value) > 3) And Value = "Enabled")


				Case 3
					ValrevexGbeLearn1.PortEnabled(3) = ((alertPdlbrd.ValueTag(alertPdlbrd.Value) > 3) And (alertModA.ValueTag(alertModA.Value) > 3) And Value = "Enabled")


				Case 4
					ValrevexGbeLearn1.PortEnabled(4) = ((alertPdlbrd.ValueTag(alertPdlbrd.Value) > 3) And (alertModB.ValueTag(alertModB.Value) > 3) And Value = "Enabled")


				Case 5
					ValrevexGbeLearn1.PortEnabled(5) = ((alertPdlbrd.ValueTag(alertPdlbrd.Value) > 3) And (alertModB.ValueTag(alertModB.Value) > 3) And Value = "Enabled")


				Case 6
					ValrevexGbeLearn1.PortEnabled(6) = ((alertPdlbrd.ValueTag(alertPdlbrd.Value) > 3) And (alertModB.ValueTag(alertModB.Value) > 3) And Value = "Enabled")


				Case 7
					ValrevexGbeLearn1.PortEnabled(7) = ((alertPdlbrd.ValueTag(alertPdlbrd.Value) > 3) And (alertModB.ValueTag(alertModB.Value) > 3) And Value = "Enabled")

			End Select
		Catch exp As Exception
			TransferError(exp, Me.Name & ".UpdateSummaryTab")
		End Try

	End Sub

	''' <summary>
	''' Passes the intrusion state for one port index straight to the intruder control.
	''' </summary>
	Private Sub OnIntrusionChanged(ByVal Idx As Integer, ByVal State As Boolean)
		Try
			ValrevexGbeIntruder1.valrevexIntrusionEnabled(Idx) = State

		Catch exp As Exception
			TransferError(exp, Me.Name & ".OnIntrusionChanged")
		End Try
	End Sub

	''' <summary>
	''' Sets per-port visibility on the status control; UpdateSummaryView calls it for each of the
	''' eight ports.
	''' </summary>
	Private Sub ShowStatus(ByVal index As Integer, ByVal Show As Boolean)
		Try
			ValrevexGbeStatus1.valrevexPortEnabled(index) = Show

		Catch exp As Exception
			TransferError(exp, Me.Name & ".ShowStatus")
		End Try
	End Sub
	''' <summary>
	''' On a right click, shows a menu with one informational item and no click handler, then
	''' disposes the menu once Show returns.
	''' </summary>
	Private Sub LanEntries_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs)
		Try
			If (e.Button = System.Windows.Forms.MouseButtons.Right) Then
				Dim ctxMenu As New ContextMenu()
				Dim MenuItem1 As New MenuItem("go to MAC tab for MAC entry clearing")

				ctxMenu.MenuItems.Add(MenuItem1)
				ctxMenu.Show(LanEntries, New Point(10, 10))

				ctxMenu.Dispose()

			End If
		Catch exp As Exception
			TransferError(exp, Me.Name & ".LanEntries_MouseDown")
		End Try

	End Sub

	''' <summary>
	''' Copies the stored firmware version and unit option into the priority and input-rate-limit
	''' controls; unlike most methods here it has no error handler.
	''' </summary>
	Private Sub PortDetailsTabConfigure()

		ValrevexGbePriority1.FirmwareVersion = m_FirmwareVersion
		ValrevexGbePriority1.UnitOption = m_UnitOption
		ValrevexGbeInRateLimit1.FirmwareVersion = m_FirmwareVersion
		ValrevexGbeInRateLimit1.UnitOption = m_UnitOption

	End Sub

	''' <summary>
	''' Rebuilds the output-rate list each time it drops down. The control's group index is
	''' one-based, so 1 is taken off for the datapoint lookup. On SelectedPort 7 or 8 every allowed
	''' value is listed; on other ports only values whose tag is below 13 are listed. If the
	''' datapoint or its allowed values are missing, the old list stays.
	''' </summary>
	Private Sub OutputRate_DropDown(ByVal sender As Object, ByVal e As EventArgs)
		Try
			If Unit Is Nothing Then Exit Sub

			Dim is10G As Boolean = (PortSelect2.SelectedPort = 7 Or PortSelect2.SelectedPort = 8)
			Dim datapoint As IDatapoint = Unit.DatapointByName(OutRateLimit.valrevexGrpIndex - 1, OutRateLimit.valrevexDpName)

			If datapoint Is Nothing Then Exit Sub
			Dim allowedValues As Array = datapoint.AllowedValues

			If allowedValues Is Nothing Then Exit Sub

			OutRateLimit.Items.Clear()

			For t As Integer = 0 To allowedValues.Length - 1
				Dim sname As String = allowedValues.GetValue(t).ToString
				If datapoint.ValueTag(sname) < 13 Or is10G Then
					OutRateLimit.Items.Add(sname)
				End If
			Next

		Catch exp As Exception
			TransferError(exp, Me.Name & ".OutputRate_DropDown")
		End Try
	End Sub

	''' <summary>
	''' Acts only when Index is the port now selected in grbPortSel1.Tag; the SFP alert is on when
	''' that port's alarm alert reads "Enabled".
	''' </summary>
	Private Sub UpdateLinkStatus(ByVal Index As Integer)
		Try
			If CInt(grbPortSel1.Tag) = Index Then
				ValrevexSfpStatus1.AlertEnabled = (CStr(alertsAlarmEnabled(Index).Value) = "Enabled")
			End If

		Catch exp As Exception
			TransferError(exp, Me.Name & ".UpdateLinkStatus")
		End Try

	End Sub

	''' <summary>
	''' Idx is zero-based while flipPorta takes a one-based port, hence the +1. flipPorta updates
	''' grbPortSel1.Tag before DisplaySfp runs.
	''' </summary>
	Private Sub Port_CheckChanged(ByVal Idx As Integer, ByVal Enabled As Boolean)
		Try
			If Unit Is Nothing Then Return
			If Idx < 0 Then Return

			flipPorta(Idx + 1)
			DisplaySfp(Idx)

		Catch exp As Exception
			TransferError(exp, Me.Name & ".Port_CheckChanged")
		End Try
	End Sub

	''' <summary>
	''' Reads the paddleboard string outside the Try, so a failure there reaches the caller's
	''' handler. If the string lacks the substring, the four configuration groups are disabled, and
	''' port status is marked missing only for an enabled port. Failures inside the Try are dropped
	''' silently, and Finally always restores the cursor.
	''' </summary>
	Private Sub flipPorta(ByVal portnum As Integer)
		Dim blPaddleboardMissing As Boolean = Not PortSelect2.Paddleboard.Contains("86498-")

		Try
			Cursor = Cursors.WaitCursor
			' The selected index is stored first, so the UpdateLinkStatus call at the end and
			' later SFP events compare against the new port.
			grbPortSel1.Tag = portnum - 1
			ValrevexGbePortStatus1.Enabled = PortSelect2.PortEnabled(portnum - 1)
			ValrevexGbePortStatus1.PaddlboardMissing = (blPaddleboardMissing And PortSelect2.PortEnabled(portnum - 1))
			grbPriorityAlg.Enabled = Not blPaddleboardMissing
			grbRateLimit.Enabled = Not blPaddleboardMissing
			grbOutputRateLimit.Enabled = Not blPaddleboardMissing
			grbPortConfig.Enabled = Not blPaddleboardMissing

			changeIdxa(grbPortConfig, portnum - 1)
			changeIdxa(grbRateLimit, portnum - 1)
			changeIdxa(grbPriorityAlg, portnum - 1)
			changeIdxa(grbPortStatus, portnum - 1)
			changeIdxa(grbOutputRateLimit, portnum - 1)

			ValrevexGbePortStatus1.valrevexSelectedPort = portnum - 1
			ValrevexGbeEType1.dpindex = CShort(portnum - 1)

			' The SFP status group index is the one-based port plus 43, so port 1 maps to 44 and
			' port 8 to 51.
			ValrevexSfpStatus1.valrevexGrpIndex = portnum + 43

			ValrevexGbePriority1.valrevexDpIndex = portnum - 1
			ValrevexGbeInRateLimit1.Port = portnum - 1
			ValrevexEt100EthPortLine1.vcidpArrayIndex = CShort(portnum - 1)

			' Clears stale readings from the previous port, reloads the details tab's collection,
			' then refreshes the SFP alert for the new port.
			ResetDetails()
			ResetCollection(Me.MainTabControl.TabPages.IndexOf(Me.TabDetails), False)
			UpdateLinkStatus(portnum - 1)
		Catch ex As Exception

		Finally
			Me.Cursor = Cursors.Default
		End Try
	End Sub

	''' <summary>
	''' Walks only the direct children of the group box, so controls inside a nested container keep
	''' their old index. Only these five control types are retargeted; all others are left alone.
	''' </summary>
	Private Sub changeIdxa(ByVal mygrpbox As Control, ByVal idx As Integer)
		Try
			For Each ctrl As Control In mygrpbox.Controls
				If TypeOf (ctrl) Is valrevexLabel Then
					Dim lb As valrevexLabel = CType(ctrl, valrevexLabel)
					lb.valrevexDpArrayIndex = idx
				ElseIf TypeOf (ctrl) Is valrevexHeader Then
					Dim hd As valrevexHeader = CType(ctrl, valrevexHeader)
					hd.valrevexDpArrayIndex = idx
				ElseIf TypeOf (ctrl) Is valrevexComboBox Then
					Dim cb As valrevexComboBox = CType(ctrl, valrevexComboBox)
					cb.valrevexDpArrayIndex = idx
				ElseIf TypeOf (ctrl) Is valrevexCheckBox Then
					Dim ck As valrevexCheckBox = CType(ctrl, valrevexCheckBox)
					ck.valrevexDpArrayIndex = idx
				ElseIf TypeOf (ctrl) Is valrevexSpinBoxInt Then
					Dim ck As valrevexSpinBoxInt = CType(ctrl, valrevexSpinBoxInt)
					ck.valrevexDpArrayIndex = idx
				End If

			Next

		Catch ex As Exception
			TransferError(ex, Me.Name & ".changeIdxa")
		End Try
	End Sub

	''' <summary>
	''' Resets a control only while it is enabled; disabled ones keep their displayed values.
	''' </summary>
	Private Sub ResetDetails()
		Try
			If RateSelected.Enabled Then RateSelected.Reset()
			If MdiSelected.Enabled Then MdiSelected.Reset()
			If ValrevexSfpStatus1.Enabled Then ValrevexSfpStatus1.SfpClear()
		Catch exp As Exception
			TransferError(exp, Me.Name & ".ResetDetails")
		End Try
	End Sub

	''' <summary>
	''' Refreshes the SFP view only when the changed port is the selected one.
	''' </summary>
	Private Sub PortEnableChanged(ByVal Idx As Integer, ByVal Enable As Boolean)
		Try
			If Unit Is Nothing Then Return
			If CInt(grbPortSel1.Tag) = Idx Then
				DisplaySfp(Idx)
			End If
		Catch exp As Exception
			TransferError(exp, Me.Name & ".PortEnableChanged")
		End Try

	End Sub

	''' <summary>
	''' Same selected-port check as PortEnableChanged, triggered by a LAN type change.
	''' </summary>
	Private Sub LanTypeChanged(ByVal Idx As Integer, ByVal LanType As String)
		Try
			If Unit Is Nothing Then Return
			If CInt(grbPortSel1.Tag) = Idx Then
				DisplaySfp(Idx)
			End If
		Catch exp As Exception
			TransferError(exp, Me.Name & ".LanTypeChanged")
		End Try


	End Sub

	''' <summary>
	''' Same selected-port check, triggered by an SFP status change.
	''' </summary>
	Private Sub SfpStatusChanged(ByVal Idx As Integer, ByVal SfpStatus As String)
		Try
			If Unit Is Nothing Then Return
			If CInt(grbPortSel1.Tag) = Idx Then
				DisplaySfp(Idx)
			End If
		Catch exp As Exception
			TransferError(exp, Me.Name & ".SfpStatusChanged")
		End Try
	End Sub

	''' <summary>
	''' PortEnabled is set before the null check, so it updates even when the SFP type is unknown
	''' and the group visibility stays as it was. The type is compared in upper case. "CU" shows
	''' port config, while "DMI" or the padded " CU " show SFP status with flags taken from the
	''' status string. "SFP" shows SFP status with both flags cleared. Any other type with status
	''' MISSING or DEAD is shown as missing, not dead. Anything else hides both groups.
	''' </summary>
	Private Sub DisplaySfp(ByVal pIndex As Integer)
		Try
			ValrevexSfpStatus1.PortEnabled = PortSelect2.PortEnabled(pIndex)

			If ValrevexGbeSfpStatus1.SfpType(pIndex) Is Nothing Then Return

			If ValrevexGbeSfpStatus1.SfpType(pIndex).ToUpper = "CU" Then

				grbSfpStatus.Visible = False
				grbPortConfig.Visible = True

			ElseIf ValrevexGbeSfpStatus1.SfpType(pIndex).ToUpper = "DMI" Or _
				ValrevexGbeSfpStatus1.SfpType(pIndex).ToUpper = " CU " Then

				grbSfpStatus.Visible = True
				grbPortConfig.Visible = False
				ValrevexSfpStatus1.SfpMissing = (ValrevexGbeSfpStatus1.SfpStatus(pIndex).ToUpper = "MISSING")
				ValrevexSfpStatus1.SfpDead = (ValrevexGbeSfpStatus1.SfpStatus(pIndex).ToUpper = "DEAD")

			ElseIf ValrevexGbeSfpStatus1.SfpType(pIndex).ToUpper = "SFP" Then

				grbSfpStatus.Visible = True
				grbPortConfig.Visible = False
				ValrevexSfpStatus1.SfpMissing = False
				ValrevexSfpStatus1.SfpDead = False

			ElseIf (ValrevexGbeSfpStatus1.SfpStatus(pIndex).ToUpper = "MISSING") Or _
				ValrevexGbeSfpStatus1.SfpStatus(pIndex).ToUpper = "DEAD" Then

				grbSfpStatus.Visible = True
				grbPortConfig.Visible = False
				ValrevexSfpStatus1.SfpMissing = True
				ValrevexSfpStatus1.SfpDead = False
			Else

				grbSfpStatus.Visible = False
				grbPortConfig.Visible = False
				ValrevexSfpStatus1.SfpMissing = False
				ValrevexSfpStatus1.SfpDead = False
			End If

		Catch exp As Exception
			TransferError(exp, Me.Name & ".DisplaySfp")
		End Try
	End Sub

	''' <summary>
	''' Passes firmware and option values to the eight QVLAN and eight PVLAN member controls and to
	''' the filter, then picks the layout. The first branch leaves the static-member group, PVLAN
	''' group and notes as they were. For example, option 0 with firmware 40 takes the middle
	''' branch.
	''' </summary>
	Private Sub QvlanTabConfigure()
		Try
			QvLanMembers1.FirmwareVersion = m_FirmwareVersion
			QvLanMembers2.FirmwareVersion = m_FirmwareVersion
			QvLanMembers3.FirmwareVersion = m_FirmwareVersion
			QvLanMembers4.FirmwareVersion = m_FirmwareVersion
			QvLanMembers5.FirmwareVersion = m_FirmwareVersion
			QvLanMembers6.FirmwareVersion = m_FirmwareVersion
			QvLanMembers7.FirmwareVersion = m_FirmwareVersion
			QvLanMembers8.FirmwareVersion = m_FirmwareVersion

			QvLanMembers1.UnitOption = m_UnitOption
			QvLanMembers2.UnitOption = m_UnitOption
			QvLanMembers3.UnitOption = m_UnitOption
			QvLanMembers4.UnitOption = m_UnitOption
			QvLanMembers5.UnitOption = m_UnitOption
			QvLanMembers6.UnitOption = m_UnitOption
			QvLanMembers7.UnitOption = m_UnitOption
			QvLanMembers8.UnitOption = m_UnitOption

			ValrevexGbeQvFilter1.FirmwareVersion = m_FirmwareVersion
			ValrevexGbeQvFilter1.UnitOption = m_UnitOption

			GbePvLanMembers1.FirmwareVersion = m_FirmwareVersion
			GbePvLanMembers2.FirmwareVersion = m_FirmwareVersion
			GbePvLanMembers3.FirmwareVersion = m_FirmwareVersion
			GbePvLanMembers4.FirmwareVersion = m_FirmwareVersion
			GbePvLanMembers5.FirmwareVersion = m_FirmwareVersion
			GbePvLanMembers6.FirmwareVersion = m_FirmwareVersion
			GbePvLanMembers7.FirmwareVersion = m_FirmwareVersion
			GbePvLanMembers8.FirmwareVersion = m_FirmwareVersion

			GbePvLanMembers1.UnitOption = m_UnitOption
			GbePvLanMembers2.UnitOption = m_UnitOption
			GbePvLanMembers3.UnitOption = m_UnitOption
			GbePvLanMembers4.UnitOption = m_UnitOption
			GbePvLanMembers5.UnitOption = m_UnitOption
			GbePvLanMembers6.UnitOption = m_UnitOption
			GbePvLanMembers7.UnitOption = m_UnitOption
			GbePvLanMembers8.UnitOption = m_UnitOption

			' This test comes first, so any unit with an option above 1 or firmware of 64 or
			' above takes this branch before the firmware test below.
			If m_UnitOption > 1 OrElse m_FirmwareVersion >= 64 Then
				' This is a new chip with a big mac table and QVID command
				grbPortType.Visible = True
				grbPortType.BringToFront()
				grbDefaultId.Visible = False
				DefaultQvid.Visible = False
				DefaultQvid9.Visible = True
			ElseIf m_FirmwareVersion >= 32 Then
				' This is a second generation BCM
				grbDefaultId.Visible = True
				grbDefaultId.BringToFront()
				' The filter control received its firmware and option above, before its current
				' filtering state is read here. DefaultQvid9 and DefaultQvid are always shown as
				' opposites in this branch.
				DefaultQvid9.Visible = ValrevexGbeQvFilter1.rFilteringEnabledNow
				DefaultQvid.Visible = Not DefaultQvid9.Visible
				grbPortType.Visible = False                      ' Disable Configuration of Port Type
				grbQVLanStaticMembers.Visible = True
				grbQVLanStaticMembers.BringToFront()
				grbPvlanMembers.Visible = False
				lblVlanNote1.Visible = False
				lblVlanNote.Visible = False
			Else
				' This is an old chip
				grbDefaultId.Visible = True
				grbDefaultId.BringToFront()
				DefaultQvid.Visible = True
				DefaultQvid9.Visible = False
				grbPortType.Visible = False                         ' Disable Configuration of Port Type
				grbQVLanStaticMembers.Visible = True
				grbQVLanStaticMembers.BringToFront()
				grbPvlanMembers.Visible = False
				lblVlanNote1.Visible = False
				lblVlanNote.Visible = False

			End If

			' Repaints the control so the visibility and z-order changes above appear at once.
			Refresh()

		Catch exp As Exception
			TransferError(exp, Me.Name & ".QvlanTabConfigure")
		End Try

	End Sub

End Class
