' Binds an Ether-1000 unit to this screen, limits configuration when the unit is in High security,
' maps tab switches to control collections and refreshes views when unit values change. Setting
' Unit hides the tabs and clear buttons, picks a SONET or SDH layout from the fibre data format,
' and shows the tabs again only if loading succeeds. In High mode without an admin session,
' Configure asks CheckAllowed, which uses GetConfigCount and GetDpName, to choose between the full
' base configure, a filtered MyConfigure that keeps only listed datapoints, or cancelling. The
' change handlers refresh a view only when its tab is the selected one.
Imports ValrevexControls.ValrevexGroupBox
Imports ValrevexControls.BindingSelector
Imports VALREVEX.Service
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Enums
Imports VALREVEX.Service.Helpers
Imports VALREVEX.Service.Extensions

Partial Public Class Eth1000
	Inherits UnitBaseControl
	''' <summary>
	''' Setting a unit first puts the screen into a loading state and then lets the base store the
	''' value. A Nothing unit leaves the tabs and clear buttons hidden.
	''' </summary>
	Protected Overrides Property Unit() As Service.Data.IUnit
		Get
			Return MyBase.Unit
		End Get
		Set(ByVal Value As Service.Data.IUnit)
			Dim blnLoaded As Boolean = False
			Try
				MainTabControl.Visible = False
				lblUnitName.Text = "Ether-1000 loading..."
				clrCV.Visible = False
				clrPkHist.Visible = False
				clrAll.Visible = False
				clrQvMembers.Visible = False
				clrCounters.Visible = False
				clrQueueCounts.Visible = False
				clrQueueCounts1.Visible = False
				clrMacTbl.Visible = False
				clrQvlan.Visible = False
				cmdSetDefaults.Visible = False
				MyBase.Unit = Value
				' Returning here still runs Finally, and since blnLoaded is False the tabs stay
				' hidden.
				If Value Is Nothing Then Return
				AdjustVer()

				' SONET and unknown formats get the SONET layout, and the three SDH formats get
				' the SDH one. SdhLegacy and unknown formats show the shorter part number in the
				' label.
				Select Case Value.FibreDataFormat
					Case FibreFormats.SONET
						lblUnitName.Text = "Ether-1000 (86498-01)"
						ShowSonet()
					Case FibreFormats.SDH
						lblUnitName.Text = "Ether-1000 (86498-01)"
						ShowSdh()
					Case FibreFormats.SdhLong
						lblUnitName.Text = "Ether-1000 (86498-01)"
						ShowSdh()
					Case FibreFormats.SdhLegacy
						lblUnitName.Text = "Ether-1000 (86498)"
						ShowSdh()
					Case Else
						lblUnitName.Text = "Ether-1000 (86498)"
						ShowSonet()
				End Select
				' clrQvlan is not re-shown here, so it stays hidden after loading.
				clrCV.Visible = True
				clrPkHist.Visible = True
				clrAll.Visible = True
				clrQvMembers.Visible = True
				clrQueueCounts.Visible = True
				clrQueueCounts1.Visible = True
				clrMacTbl.Visible = True
				clrCounters.Visible = True
				cmdSetDefaults.Visible = True
				blnLoaded = True

			Catch ex As Exception
				TransferError(ex, "Unit set")
			Finally
				' The tabs are shown only when the unit finished loading; a failing unit keeps
				' them hidden.
				MainTabControl.Visible = blnLoaded
			End Try
		End Set
	End Property
	''' <summary>
	''' Decides how much of the pending edit reaches the unit, based on the unit's security mode and
	''' whether an admin session exists.
	''' </summary>
	Protected Overrides Sub Configure(ByVal BothSides As Boolean, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
		Dim s As String
		' The prompt appears only when a non-admin has edited the security field itself to High.
		' Cancelling puts the field back to Low, so the edit is sent as Low.
		If SecurityMode1.IsEdited And SecurityMode1.Text = "High" And Not HasAdminSession Then
			s = "Changing Unit Security to HIGH will prevent non-administrators from changing most unit settings."
			s &= vbCr & " Only a VistaNET administrator will be able to change Unit Security back to LOW. Proceed?"
			If MsgBox(s, MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation, "Unit Security Lock") <> MsgBoxResult.Ok Then
				SecurityMode1.Text = "Low"
			End If
		End If
		' m_SecurityMode is set by OnSecurityModeChanged from the unit's reported value, not from
		' the edited field. A switch to High in this same configure is therefore still sent
		' unfiltered.
		If Me.m_SecurityMode = "Low" Or HasAdminSession Then
			MyBase.Configure(BothSides, IndicesArray, ValuesArray)
			Exit Sub
		End If
		' CheckAllowed returns 1 when every edited value is on the allowed list, -1 when only some
		' are, and 0 when none are or nothing is edited.
		Dim c As Integer = CheckAllowed()
		If c > 0 Then
			MyBase.Configure(BothSides, IndicesArray, ValuesArray)
		ElseIf c < 0 Then
			s = "Some selected fields will not be configured, as they"
			s &= vbCr & "require administrator's privileges when the unit is in High Security mode"
			If MsgBox(s, MsgBoxStyle.OkCancel, "Configuration Warning") = MsgBoxResult.Ok Then
				' MyConfigure replaces the ByRef arrays with only the allowed entries before they
				' go out.
				MyConfigure(BothSides, IndicesArray, ValuesArray)
			Else
				MyBase.Cancel()
			End If
		Else
			s = "Unable to perform configuration changes as all selected fields"
			s &= vbCr & vbLf & "require administrator's privileges when the unit is in High Security mode"
			MsgBox(s, MsgBoxStyle.OkOnly, "Configuration Error")
			MyBase.Cancel()
		End If
	End Sub
	''' <summary>
	''' Sets one flag per allowed datapoint slot touched by the edits and compares the number of set
	''' flags with the total edited values. For example, editing PortMode and Topology sub index 1
	''' sets flags 0 and 3. With 2 values in total the result is 1, and with a third, unlisted value
	''' it is -1.
	''' </summary>
	Private Function CheckAllowed() As Integer
		Const m As Integer = 109
		' A flag's position is its datapoint's base offset from the table below plus the sub
		' index, so Topology sub index 2 sets flag 4.
		Dim ctlallowed(110) As Boolean
		Dim i As Integer
		For i = 0 To m
			ctlallowed(i) = False
		Next
		' 0-1: portMode, frameMode
		' 2-5: topology
		' 6-9: numSlots
		' 10-33: tdm1AssignSts
		' 34-57: tdm2AssignSts
		' 58-81: tdm3AssignSts
		' 82-105: tdm4AssignSts
		' 106-109: tdmE100

		Dim nTotalCount, nTotalVals As Integer
		GetConfigCount(nTotalCount, nTotalVals)
		' When nothing is edited the result is 0, which Configure handles the same way as "nothing
		' allowed".
		If nTotalVals = 0 Then Return 0
		Dim grpIndex As Integer = 0
		Dim dpIndex As Integer = 0
		Dim ctlIndex As Integer = 0
		Dim DpName As String = ""

		For Each ctls As ValrevexControlsSet In m_ValrevexCollections
			If ctls.Enabled Then
				For Each ctl As DatapointCustomControl In ctls.Controls
					If ctl.IsEdited Then
						Dim IndicesArray As System.Array = Nothing
						Dim valuesArray As System.Array = Nothing
						' GetValueArray/GetIndicesArray are not members of DatapointCustomControl: late bound on the control.
						CObj(ctl).GetValueArray(valuesArray)
						CObj(ctl).GetIndicesArray(IndicesArray)
						For nIndex As Integer = 0 To valuesArray.Length - 1
							' A control's GroupIndex is 1-based, while datapoint lookups use
							' 0-based groups. Column 0 of the indices holds the datapoint index
							' and column 1 the sub index.
							grpIndex = ctl.GroupIndex - 1
							dpIndex = CInt(IndicesArray.GetValue(nIndex, 0))
							ctlIndex = CInt(IndicesArray.GetValue(nIndex, 1))
							DpName = GetDpName(grpIndex, dpIndex)
							' Names outside this list set no flag, so they count against
							' nTotalVals. Editing the same slot more than once still sets only one
							' flag.
							Select Case DpName
								Case "PortMode" : ctlallowed(0) = True
								Case "FrameMode" : ctlallowed(1) = True
								Case "Topology" : ctlallowed(2 + ctlIndex) = True
								Case "NumSlots" : ctlallowed(6 + ctlIndex) = True
								Case "Tdm1AssignSts" : ctlallowed(10 + ctlIndex) = True
								Case "Tdm2AssignSts" : ctlallowed(34 + ctlIndex) = True
								Case "Tdm3AssignSts" : ctlallowed(58 + ctlIndex) = True
								Case "Tdm4AssignSts" : ctlallowed(82 + ctlIndex) = True
								Case "TdmE100" : ctlallowed(106 + ctlIndex) = True
							End Select
						Next
					End If
				Next
			End If
		Next
		Dim nAllowedCount As Integer = 0
		For i = 0 To m
			If ctlallowed(i) Then nAllowedCount += 1
		Next i
		If nAllowedCount = nTotalVals Then Return 1
		If nAllowedCount = 0 Then Return 0
		Return -1
	End Function
	''' <summary>
	''' Counts the edited controls in enabled sets and the values they would send for one side only,
	''' since ConfigureCount is called with False. Items in each set are read by 1-based position.
	''' </summary>
	Private Sub GetConfigCount(ByRef ControlsCount As Integer, ByRef ValuesCount As Integer)
		Dim ctlCount As Integer = 0
		Dim nControls As Integer
		Dim ctl As DatapointCustomControl
		Dim nCollection As Integer
		Dim nValuesCount As Integer = 0
		Dim sName As String = ""
		For Each Controls As ValrevexControlsSet In m_ValrevexCollections
			If Controls.Enabled Then
				nControls = Controls.Controls.Count
				For nCollection = 1 To nControls
					ctl = CType(Controls.Controls.Item(nCollection), DatapointCustomControl)
					If ctl.IsEdited Then
						ctlCount += 1
						nValuesCount += ctl.ConfigureCount(False)
					End If
				Next
			End If
		Next
		ControlsCount = ctlCount
		ValuesCount = nValuesCount
	End Sub
	''' <summary>
	''' Any failed lookup, or a missing datapoint, returns an empty string, which matches none of
	''' the allowed names.
	''' </summary>
	Private Function GetDpName(ByVal grpIndexRcvd As Integer, ByVal dpIndexRcvd As Integer) As String
		Try
			Dim dp As IDatapoint = Unit.Datapoint(grpIndexRcvd, dpIndexRcvd)
			If dp IsNot Nothing Then Return dp.Name
		Catch
		End Try
		Return ""
	End Function
	''' <summary>
	''' Builds a configure request that holds only the allowed datapoints. It sizes temporary arrays
	''' from all edited values, packs the allowed entries from the front, trims the arrays to the
	''' filled length, and records undo positions for the controls that contributed.
	''' </summary>
	Private Sub MyConfigure(ByVal BothSides As Boolean, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
		' The tick timer is paused while the request is built. Finally turns it back on only if it
		' was on before and a unit is still set.
		Dim blnEnabled As Boolean = m_TickTimer.Enabled
		Try
			m_TickTimer.Enabled = False
			Dim bIsAllowed As Boolean = False
			Dim bHasAllowed As Boolean
			Dim nCtlCount As Integer
			Dim nValCount, nFilled As Integer
			For Each ctls As ValrevexControlsSet In m_ValrevexCollections
				If ctls.Enabled Then
					For Each ctl As DatapointCustomControl In ctls.Controls
						If ctl.IsEdited Then
							nCtlCount += 1
							nValCount += ctl.ConfigureCount(BothSides)
						End If
					Next
				End If
			Next
			' With nothing edited, m_CanConfig is cleared and the ByRef arrays are left exactly as
			' they were passed in.
			If nValCount = 0 Then
				m_CanConfig = False
				Return
			End If
			'	the first 4 hold the unit id, groupIndex, dpIndex, and ctlIndex, and the second holds the values
			Dim TempIndicesArray As System.Array = System.Array.CreateInstance _
											(System.Type.GetType("System.Object"), nValCount, 4)
			Dim TempValuesArray As System.Array = System.Array.CreateInstance _
											(System.Type.GetType("System.Object"), nValCount)
			' Has one row per edited control holding its position within its set (1-based), the
			' set's position, and whether it contributed any allowed value.
			Dim rtnArray As System.Array = System.Array.CreateInstance _
															(System.Type.GetType("System.Object"), nCtlCount, 3)

			' The counters are reset, so nValCount now serves as the next write row in the
			' temporary arrays.
			nCtlCount = 0
			nValCount = 0
			Dim nCtlsIndex As Integer = 0
			' nCtlIndex counts every control in a set, edited or not, so the undo row points at
			' the control's real position.
			Dim nCtlIndex As Integer = 1
			Dim sDpName As String = ""
			For Each ctls As ValrevexControlsSet In m_ValrevexCollections
				If ctls.Enabled Then
					For Each ctl As DatapointCustomControl In ctls.Controls
						If ctl.IsEdited Then
							Dim iArray As System.Array = Nothing
							Dim vArray As System.Array = Nothing
							' Unlike CheckAllowed, this call passes BothSides, so the value count
							' here matches the one used to size the arrays.
							ctl.Configure(BothSides, vArray, iArray)
							bHasAllowed = False
							For nControl As Integer = 0 To vArray.Length - 1
								Dim nGrpIndex As Integer = ctl.GroupIndex - 1
								Dim nDpIndex As Integer = CInt(iArray.GetValue(nControl, 0))
								Dim nSubIndex As Integer = CInt(iArray.GetValue(nControl, 1))
								'	strip out all unallowed settings
								sDpName = GetDpName(nGrpIndex, nDpIndex)
								Select Case sDpName
									Case "PortMode" : bIsAllowed = True
									Case "FrameMode" : bIsAllowed = True
									Case "Topology" : bIsAllowed = True
									Case "NumSlots" : bIsAllowed = True
									Case "Tdm1AssignSts" : bIsAllowed = True
									Case "Tdm2AssignSts" : bIsAllowed = True
									Case "Tdm3AssignSts" : bIsAllowed = True
									Case "Tdm4AssignSts" : bIsAllowed = True
									Case "TdmE100" : bIsAllowed = True
									Case Else : bIsAllowed = False
								End Select
								If bIsAllowed Then
									bHasAllowed = True
									TempIndicesArray.SetValue(m_UnitId, nValCount, 0)
									TempIndicesArray.SetValue(nGrpIndex, nValCount, 1)
									TempIndicesArray.SetValue(nDpIndex, nValCount, 2)
									TempIndicesArray.SetValue(nSubIndex, nValCount, 3)
									TempValuesArray.SetValue(vArray.GetValue(nControl), nValCount)
									nValCount += 1
								End If
							Next
							If bHasAllowed Then
								rtnArray.SetValue(nCtlIndex, nFilled, 0)
								rtnArray.SetValue(nCtlsIndex, nFilled, 1)
								rtnArray.SetValue(bHasAllowed, nFilled, 2)
								nFilled += 1
							End If
						End If
						' nCtlIndex advances for every control, while nCtlsIndex advances only for
						' enabled sets and restarts nCtlIndex at 1.
						nCtlIndex += 1
					Next
					nCtlsIndex += 1
					nCtlIndex = 1
				End If
			Next
			'	strip out the empty space at the end of the arrays
			For nValCount = 0 To TempValuesArray.Length - 1
				' Allowed values were packed from the front, so the first Nothing gives the filled
				' length. For example, 5 edited values with 3 allowed leave rows 3 and 4 empty,
				' and nFilled becomes 3.
				If TempValuesArray.GetValue(nValCount) Is Nothing Then
					nFilled = nValCount
					Exit For
				End If
			Next

			' The caller's ByRef arrays are replaced with exactly nFilled rows of unit id, group,
			' datapoint and sub index.
			ValuesArray = System.Array.CreateInstance _
											(System.Type.GetType("System.Object"), nFilled)
			IndicesArray = System.Array.CreateInstance _
											(System.Type.GetType("System.Object"), nFilled, 4)
			For nValCount = 0 To nFilled - 1
				ValuesArray.SetValue(TempValuesArray.GetValue(nValCount), nValCount)
				IndicesArray.SetValue(TempIndicesArray.GetValue(nValCount, 0), nValCount, 0)
				IndicesArray.SetValue(TempIndicesArray.GetValue(nValCount, 1), nValCount, 1)
				IndicesArray.SetValue(TempIndicesArray.GetValue(nValCount, 2), nValCount, 2)
				IndicesArray.SetValue(TempIndicesArray.GetValue(nValCount, 3), nValCount, 3)
			Next
			nFilled = 0
			' Dividing Length by 3 gives the row count. Rows that were never filled hold Nothing,
			' which CBool turns into False, so they are skipped.
			For nCtlCount = 0 To CInt((rtnArray.Length / 3) - 1)
				If Not CBool(rtnArray.GetValue(nCtlCount, 2)) Then
					'	no need to save undo info for this control
					Continue For
				End If
				nFilled += 1
			Next
			' The undo record keeps only the control and set positions of contributing controls.
			Dim rtnArray1 As System.Array = System.Array.CreateInstance _
											(System.Type.GetType("System.Object"), nFilled, 2)
			nFilled = 0
			For nCtlCount = 0 To CInt((rtnArray.Length / 3) - 1)
				If Not CBool(rtnArray.GetValue(nCtlCount, 2)) Then
					'	no need to save undo info for this control
					Continue For
				End If
				rtnArray1.SetValue(rtnArray.GetValue(nCtlCount, 0), nFilled, 0)
				rtnArray1.SetValue(rtnArray.GetValue(nCtlCount, 1), nFilled, 1)
				nFilled += 1
			Next
			' Undo positions and BothSides are added as a pair, which keeps the two collections
			' index-aligned.
			m_UndoIndicesCollection.Add(rtnArray1)
			m_UndoBothSidesCollection.Add(BothSides)
			m_Configuring = True
		Catch ex As Exception
			' On failure the caller receives Nothing for both arrays.
			IndicesArray = Nothing
			ValuesArray = Nothing
			Toss(0, ex, Me.Name + ".Configure")
		Finally
			If Not m_TickTimer.Enabled Then m_TickTimer.Enabled = blnEnabled AndAlso Unit IsNot Nothing
			lblHelp.Text = ""
		End Try
	End Sub

	''' <summary>
	''' After a configure completes, the QvLans view is rebuilt for the selected port when that tab
	''' is showing. PortSelect3 reports ports 1-based.
	''' </summary>
	Protected Overrides Sub ConfigureDone(ByVal result As Global.VALREVEX.ConfigureResult)
		MyBase.ConfigureDone(result)
		If (MainTabControl.SelectedTab Is TabQvLans) Then
			Dim port As Integer = PortSelect3.SelectedPort - 1		'0-based
			SelectPort3_PortChanged(port, True)
		End If
	End Sub

	Protected Overrides Sub Copy(ByRef Data As System.Collections.Generic.IList(Of Global.VALREVEX.InventoryItem))
		MyBase.Copy(Data)
	End Sub

	Protected Overrides Sub Paste(ByVal IdByte As Integer, ByVal Opt As Integer, ByVal Data As System.Collections.Generic.IList(Of Global.VALREVEX.InventoryItem))
		MyBase.Paste(IdByte, Opt, Data)
	End Sub

	''' <summary>
	''' Repopulates the newly selected page and sets SelectedCollectionIndex so the matching control
	''' collection is the active one.
	''' </summary>
	Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
		Dim TabImIn As TabPage = Nothing
		Try
			Dim i As Integer = MainTabControl.SelectedIndex
			TabImIn = MainTabControl.TabPages(i)
			' The page is hidden while it is repopulated and shown again at the end. On an
			' exception the Catch restores it and the cursor.
			TabImIn.Visible = False
			Me.Cursor = Cursors.WaitCursor
			' Clears the selection in all eight MAC-allowed lists before any view is repopulated.
			ValrevexGbeMacAllowed1.SelectedIndex = -1
			ValrevexGbeMacAllowed2.SelectedIndex = -1
			ValrevexGbeMacAllowed3.SelectedIndex = -1
			ValrevexGbeMacAllowed4.SelectedIndex = -1
			ValrevexGbeMacAllowed5.SelectedIndex = -1
			ValrevexGbeMacAllowed6.SelectedIndex = -1
			ValrevexGbeMacAllowed7.SelectedIndex = -1
			ValrevexGbeMacAllowed8.SelectedIndex = -1
			' Matching against IndexOf follows the pages' actual positions, and the first matching
			' case wins.
			Select Case i
				Case MainTabControl.TabPages.IndexOf(TabLine)
					For k As Integer = 0 To 3
						UpdateLineView(k)
					Next
					SelectedCollectionIndex = i
				Case MainTabControl.TabPages.IndexOf(TabSummary)
					UpdateSummaryView(Nothing)
					For k As Integer = 0 To 7
						UpdateSummaryTab(k, CStr(alertsPortAssigned(k).Value))
					Next
					SelectedCollectionIndex = i
				Case MainTabControl.TabPages.IndexOf(TabQvLans)
					UpdateQvlanView()
					PortSelect3.SelectLoading = True
					SelectedCollectionIndex = i
				' If no MAC sub-tab is selected yet, this selects the first one and leaves
				' SelectedCollectionIndex unchanged here.
				Case MainTabControl.TabPages.IndexOf(TabMacTable)
					If MacTabControl.SelectedIndex = -1 Then
						MacTabControl.SelectedIndex = 0
					Else
						' Each MAC sub-tab has its own collection, and from version 64 one more is
						' added. For example, with the MAC page at 5 and sub-tab 1 selected,
						' version 64 gives 7.
						If Unit.Version < 64 Then
							SelectedCollectionIndex = i + MacTabControl.SelectedIndex
						Else
							SelectedCollectionIndex = i + MacTabControl.SelectedIndex + 1
						End If
					End If

				Case MainTabControl.TabPages.IndexOf(TabPortStats)
					' Below version 64 the page index maps directly, and otherwise it maps to one
					' less.
					If Unit.Version < 64 Then
						SelectedCollectionIndex = i
					Else
						SelectedCollectionIndex = i - 1
					End If
				Case MainTabControl.TabPages.IndexOf(TabTraffPass)
					' The Tag holds a 1-based selection. Pages after the MAC table shift by the
					' sub-tab count minus 1, so page 8 with 3 sub-tabs maps to collection 10.
					UpdatePassedView(CType(grbTdmSel.Tag - 1, Integer))
					SelectedCollectionIndex = i + MacTabControl.TabCount - 1
				Case MainTabControl.TabPages.IndexOf(TabTraffLost)
					UpdateLostView(CType(grbTdmSelect.Tag - 1, Integer))
					SelectedCollectionIndex = i + MacTabControl.TabCount - 1
				Case MainTabControl.TabPages.IndexOf(TabAdvanced)
					UpdateAdvancedView(Nothing)
					SelectedCollectionIndex = i + MacTabControl.TabCount - 1
				Case Else
					SelectedCollectionIndex = i
			End Select
			Me.Cursor = Cursors.Default
			TabImIn.Visible = True
			lblHelp.Text = ""
		Catch ex As Exception
			Me.Cursor = Cursors.Default
			If TabImIn IsNot Nothing Then TabImIn.Visible = True
			TransferError(ex, "MainTab Changed")
		End Try
	End Sub


	''' <summary>
	''' Reacts only when a particular tab position is selected. Position 3 refreshes the summary
	''' using the changed alert, and position 1 redraws all four line tabs.
	''' </summary>
	Public Sub OnPaddleboardChanged(ByVal sender As valrevexAlert, ByVal Value As Object,
															   ByVal Index As Integer)
		Try
			Select Case MainTabControl.SelectedIndex
				Case 3
					UpdateSummaryView(sender)
				Case 1
					For k As Integer = 0 To 3
						UpdateLineTab(k)
					Next
			End Select
		Catch ex As Exception
			TransferError(ex, Me.Name + ".OnPaddleboardChanged")
		End Try
	End Sub

	Public Sub OnModuleATypeChanged(ByVal sender As valrevexAlert, ByVal Value As Object,
															   ByVal Index As Integer)
		Try
			Select Case MainTabControl.SelectedIndex
				Case 3
					UpdateSummaryView(sender)
				Case 1
					For k As Integer = 0 To 3
						UpdateLineTab(k)
					Next
			End Select
		Catch ex As Exception
			TransferError(ex, Me.Name + ".OnModuleTypeChanged")
		End Try
	End Sub
	Public Sub OnModuleBTypeChanged(ByVal sender As valrevexAlert, ByVal Value As Object,
															   ByVal Index As Integer)
		Try
			Select Case MainTabControl.SelectedIndex
				Case 3
					UpdateSummaryView(sender)
				Case 1
					For k As Integer = 0 To 3
						UpdateLineTab(k)
					Next
			End Select
		Catch ex As Exception
			TransferError(ex, Me.Name + ".OnModuleTypeChanged")
		End Try
	End Sub

	''' <summary>
	''' Index picks the single line or TDM view to refresh on the tab that is currently selected.
	''' </summary>
	Public Sub OnTopologyChanged(ByVal sender As valrevexAlert, ByVal Value As Object,
															  ByVal Index As Integer)
		Try
			Select Case MainTabControl.SelectedIndex
				Case 1 : UpdateLineTab(Index)
				Case 8 : UpdatePassedView(Index)
				Case 9 : UpdateLostView(Index)
				Case 2
					UpdateLineView(Index)
			End Select
		Catch ex As Exception
			TransferError(ex, Me.Name + ".OnTopologyChanged")
		End Try
	End Sub

	Public Sub OnPortRateChanged(ByVal sender As valrevexAlert, ByVal Value As Object, _
																ByVal Index As Integer)
		Try
			Select Case MainTabControl.SelectedIndex
				Case 1
					UpdateLineTab(Index)

			End Select
		Catch ex As Exception
			TransferError(ex, Me.Name + ".OnPortRateChanged")
		End Try
	End Sub
	Public Sub OnNumSlotsChanged(sender As valrevexAlert, Value As Object, Index As Integer)
		Try
			Dim nTags As Integer = sender.ValueTag(sender.Value)
			Select Case MainTabControl.SelectedIndex
				Case 1
					UpdateLineTab(Index)
			End Select
		Catch ex As Exception
			TransferError(ex, Me.Name & ".OnNumSlotsChanged")
		End Try
	End Sub
	''' <summary>
	''' The summary is given the new value directly, while the other summary handlers read it from
	''' alertsPortAssigned.
	''' </summary>
	Private Sub OnPortAssignedChanged(ByVal sender As valrevexAlert, ByVal Value As Object, _
																ByVal Index As Integer)
		Try
			Select Case MainTabControl.SelectedIndex
				Case 1
					UpdateLineTab(Index)
				Case 3
					UpdateSummaryTab(Index, Value.ToString)
			End Select
		Catch ex As Exception
			TransferError(ex, Me.Name + ".OnPortAssignedChanged")
		End Try
	End Sub

	Private Sub OnAlarmEnableChanged(ByVal sender As valrevexAlert, ByVal Value As Object, _
																ByVal Index As Integer)
		Try
			Select Case MainTabControl.SelectedIndex
				Case 4
					UpdateLinkStatus(Index)
				Case 3
					UpdateSummaryTab(Index, alertsPortAssigned(Index).Value.ToString)
			End Select
		Catch ex As Exception
			TransferError(ex, Me.Name & ".OnAlarmEnableChanged")
		End Try
	End Sub
	''' <summary>
	''' Stores the mode as text, which Configure compares with "Low".
	''' </summary>
	Public Sub OnSecurityModeChanged(sender As valrevexAlert, Value As Object, Index As Integer)
		Try
			Me.m_SecurityMode = CStr(Value)
		Catch ex As Exception
			TransferError(ex, Me.Name & ".OnSecurityModeChanged")
		End Try
	End Sub
	Private Sub OnIntruderAlertChanged(ByVal sender As valrevexAlert, ByVal Value As Object, _
																ByVal Index As Integer)
		Try
			Select Case MainTabControl.SelectedIndex
				Case 3
					UpdateSummaryTab(Index, alertsPortAssigned(Index).Value.ToString)

			End Select
		Catch ex As Exception
			TransferError(ex, Me.Name + ".OnIntruderAlertChanged")
		End Try
	End Sub
	Private Sub OnPortModesChanged(ByVal sender As valrevexAlert, ByVal Value As Object, _
																ByVal Index As Integer)
		Try
			Select Case MainTabControl.SelectedIndex
				Case 3
					UpdateSummaryTab(Index, alertsPortAssigned(Index).Value.ToString)
			End Select
		Catch ex As Exception
			TransferError(ex, Me.Name + ".OnPortModesChanged")
		End Try
	End Sub
	Private Sub OnLearnLimitChanged(ByVal sender As valrevexAlert, ByVal Value As Object, _
																ByVal Index As Integer)
		Try
			Select Case MainTabControl.SelectedIndex
				Case 3
					UpdateSummaryTab(Index, alertsPortAssigned(Index).Value.ToString)
			End Select
		Catch ex As Exception
			TransferError(ex, Me.Name + ".OnLearnLimitChanged")
		End Try
	End Sub


	' OnFirmwareVersionChanged and OnVidConflictExistsChanged, which New registers, stand only in the
	' older copy of the class (Eth1000.Old.UnitChangesAndLineSetup.vb, left out of the build); taken from there.
    Private Sub OnFirmwareVersionChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        ' Only a value that differs from the stored version updates m_FirmwareVersion and, when
        ' ShowVersionChange is set, asks the user to rediscover the unit.
        Try
            Dim FirmVer As Integer = CInt(Value)
            If FirmVer <> m_FirmwareVersion Then
                m_FirmwareVersion = FirmVer
                If ShowVersionChange Then
                    Dim Message As String = "Current unit version is different from unit version at the time of the last discovery; please re-discover unit"
                    MsgBox(Message, MsgBoxStyle.OkOnly, "Unit rediscovery required")
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnFirmwareVersionChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same conflict flag for port Index to all eight member controls.
    ''' </summary>
    Private Sub OnVidConflictExistsChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            GbePvLanMembers1.VidConflictExists(Index) = CBool(Value)
            GbePvLanMembers2.VidConflictExists(Index) = CBool(Value)
            GbePvLanMembers3.VidConflictExists(Index) = CBool(Value)
            GbePvLanMembers4.VidConflictExists(Index) = CBool(Value)
            GbePvLanMembers5.VidConflictExists(Index) = CBool(Value)
            GbePvLanMembers6.VidConflictExists(Index) = CBool(Value)
            GbePvLanMembers7.VidConflictExists(Index) = CBool(Value)
            GbePvLanMembers8.VidConflictExists(Index) = CBool(Value)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnVidConflictExistsChanged")
        End Try
    End Sub

End Class
