' Drives a unit configuration screen whose controls bind to datapoint collections, one collection
' per tab page of MainTabControl. The constructor registers shared panel controls under every
' collection index and each tab's own controls under that tab's index. Selecting a tab then
' switches SelectedCollectionIndex to that tab's index. Assigning Unit shows either the PCMcode
' combos or the lblulaw labels according to the unit version, then refreshes the selected tab. The
' test signalling dropdowns are refilled on each opening from the datapoint's allowed values,
' filtered by the signalling mode combo on the same side.
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Public Class FXS32

	Inherits UnitBaseControl

	Public Sub New()

		' This call is required by the Windows Form Designer.
		InitializeComponent()

		' Add any initialization after the InitializeComponent() call.
		Dim x As Integer
		Dim col As Control
		Dim ctl As Control

		' initialize collection
		' define the number of collections
		SetCollectionsNumber(MainTabControl.TabPages.Count)

		' all collections
		For Each col In CommonPanel.Controls
			' Each direct child of CommonPanel is treated as a container and only its children are
			' registered, so a control placed straight on CommonPanel is not bound.
			For Each ctl In col.Controls
				'set unique index for each collection
				For x = 0 To MainTabControl.TabPages.Count - 1
					' The same shared control is registered once per collection index; for
					' example, with two tab pages it is added under 0 and under 1.
					AddDpControl(ctl, x)
				Next
			Next
		Next

		' iterate throght all tab pages
		Dim i As Integer
		Dim tpg As TabPage

		i = 0
		' Tab order sets the collection index: Line1 is 0 and Line2 is 1, matching
		' valrevexDpArrayIndex.
		For Each tpg In MainTabControl.TabPages
			' go through collection/tab page
			For Each col In tpg.Controls
				' go through all controls in the tab page
				For Each ctl In col.Controls
					' initialize collection index
					AddDpControl(ctl, i)
				Next
			Next
			' The index advances once per tab page, not per container, so every container on one
			' page shares that page's index.
			i = i + 1
		Next

		AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
	End Sub


	<CLSCompliantAttribute(False)> _
Protected Overrides Property Unit() As IUnit
		Get
			Return MyBase.Unit
		End Get
		Set(ByVal Value As IUnit)
			Try
				lblUnitName.Text = "Unit loading..."

				MyBase.Unit = Value

				' A null unit is still passed to the base before returning, which leaves the
				' version-dependent controls as they were.
				If Value Is Nothing Then
					Exit Property
				End If

				Dim Version As Int32 'Unit versioning system
				' A unit whose Version getter throws is treated as version -1, which falls into
				' the below-2 branch.
				Try
					Version = Value.Version
				Catch
					Version = -1
				End Try

				' Version 2 and above enables and shows the PCMcode combos and hides the lblulaw
				' labels; below 2, for example -1, reverses this, so only one of the two sets is
				' visible.
				PCMcodeA.Enabled = Version >= 2
				PCMcodeB.Enabled = PCMcodeA.Enabled

				PCMcodeA.Visible = Version >= 2
				PCMcodeB.Visible = PCMcodeA.Visible

				lblulawA.Visible = Version < 2
				lblulawB.Visible = lblulawA.Visible

				' Calling the tab handler directly reapplies SelectedCollectionIndex for the
				' current tab against the new unit.
				MainTabControl_SelectedIndexChanged(Nothing, Nothing)

			Catch ex As Exception
				TransferError(ex, "Unit set")
			End Try
		End Set
	End Property

	''' <summary>
	''' Rack edits prompt only for a unit that is not local, while Shelf or Slot edits always
	''' prompt. OK sets UpdatePhysLocation, and Cancel in the dialog sets Cancel; with no such
	''' edits, both ByRef flags keep the caller's values.
	''' </summary>
	Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
		Try
			Dim Msg As String
			If ((Not UnitIsLocal) And Rack.IsEdited) OrElse Shelf.IsEdited OrElse Slot.IsEdited Then
				Msg = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
				Msg += "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
				Msg += "You will not be able to Undo last changes. Proceed?"
				If MsgBox(Msg, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkCancel, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
					UpdatePhysLocation = True
				Else
					Cancel = True
					UpdatePhysLocation = False
				End If
			End If
		Catch ex As Exception
			Cancel = False
			UpdatePhysLocation = False
		End Try
	End Sub

	''' <summary>
	''' Hides the page while the collection index switches and shows it again afterwards; the catch
	''' restores the cursor and visibility so a failure does not leave the page hidden or the wait
	''' cursor showing.
	''' </summary>
	Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainTabControl.SelectedIndexChanged
		Dim DisplayPg As TabPage = Nothing
		Try
			Dim i As Integer

			i = MainTabControl.SelectedIndex
			' A SelectedIndex of -1 (no tab selected) makes this indexer throw, so control reaches
			' the catch with DisplayPg still Nothing.
			DisplayPg = MainTabControl.TabPages(i)

			DisplayPg.Visible = False

			Cursor = Cursors.WaitCursor
			SelectedCollectionIndex = i
			Cursor = Cursors.Default

			DisplayPg.Visible = True


		Catch ex As Exception
			Cursor = Cursors.Default
			If DisplayPg IsNot Nothing Then DisplayPg.Visible = True
			TransferError(ex, Me.Name + "MainTabControl_SelectedIndexChanged")
		End Try
	End Sub

#Region " Comboboxes of Dropdown "
	''' <summary>
	''' Each combo is rebuilt every time it opens, so its list follows the current text of the A or
	''' B signalling mode combo.
	''' </summary>
	Private Sub XmtTestSigA_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles XmtTestSigA.DropDown
		Try
			PopulateTestSignalling(XmtTestSigA, SignalingModeA)
		Catch ex As Exception
			TransferError(ex, Me.Name + "XmtTestSigA_DropDown")
		End Try
	End Sub
	Private Sub XmtTestSigB_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles XmtTestSigB.DropDown
		Try
			PopulateTestSignalling(XmtTestSigB, SignalingModeB)
		Catch ex As Exception
			TransferError(ex, Me.Name + "XmtTestSigB_DropDown")
		End Try
	End Sub
	Private Sub RcvTestSigA_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles RcvTestSigA.DropDown
		Try
			PopulateTestSignalling(RcvTestSigA, SignalingModeA)
		Catch ex As Exception
			TransferError(ex, Me.Name + "RcvTestSigA_DropDown")
		End Try
	End Sub
	Private Sub RcvTestSigB_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles RcvTestSigB.DropDown
		Try
			PopulateTestSignalling(RcvTestSigB, SignalingModeB)
		Catch ex As Exception
			TransferError(ex, Me.Name + "RcvTestSigB_DropDown")
		End Try
	End Sub
#End Region

	''' <summary>
	''' Returns without touching the combo when there is no unit, no positive group index, empty
	''' mode text, no datapoint or no allowed values. The items are cleared and rebuilt only after
	''' every check passes.
	''' </summary>
	Private Sub PopulateTestSignalling(ByVal TestSigCombo As valrevexComboBox, ByVal SignalingMode As valrevexComboBox)
		Try
			If Unit Is Nothing Then
				Exit Sub
			End If
			If TestSigCombo.valrevexGrpIndex <= 0 Then
				Exit Sub
			End If
			If SignalingMode.Text = "" Then
				Exit Sub
			End If
			Dim CurrentSigType As String = Trim(SignalingMode.Text)

			' valrevexGrpIndex is 1-based, so 1 selects datapoint group 0. The guard above rejects
			' 0 and below.
			Dim Datapoint As IDatapoint = Unit.DatapointByName(TestSigCombo.valrevexGrpIndex - 1, TestSigCombo.valrevexDpName)
			If Datapoint Is Nothing Then
				Exit Sub
			End If
			Dim AllowedValues As Array = Datapoint.AllowedValues

			If AllowedValues Is Nothing Then Exit Sub

			TestSigCombo.Items.Clear()

			Dim i As Integer
			Dim lValue As Object
			Dim strData As String

			For i = 0 To (AllowedValues.Length - 1)
				lValue = AllowedValues.GetValue(i)
				If lValue IsNot Nothing Then
					strData = lValue.ToString
					' Keeps values that begin with the trimmed mode text, plus the "-" entry; for
					' example, with mode text "AB", "AB1" is kept and "CD1" is dropped. The match
					' is case-sensitive.
					If strData.StartsWith(CurrentSigType) OrElse strData = "-" Then
						TestSigCombo.Items.Add(strData)
					End If
				End If
			Next

		Catch ex As Exception
			TransferError(ex, Me.Name + "PopulateTestSignalling")
		End Try
	End Sub


End Class
