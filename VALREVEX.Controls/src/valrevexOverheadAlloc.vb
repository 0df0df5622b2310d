' Windows Forms control that edits three datapoints of one unit group: a mode choice in a combo
' box and two rows of seven flags shown as coloured checkboxes. Init resolves the datapoint
' indices, help texts and allowed mode values from the unit, and RefreshFromArray loads group data
' into both the visible boxes and the snapshot arrays. User clicks, SetValue and paste compare the
' boxes against those snapshots, set m_IsEdited and raise OnValueChange, and anything that differs
' is tinted Wheat. Configure emits only the changed items as (datapoint index, array index) rows
' with values, and pushes the inverse values onto the undo collections. ConfigureDone then either
' commits the current state as the new snapshot or drops that undo entry, and Undo pops the newest
' entry for the caller to send.
Imports System.ComponentModel
Imports Valrevex.Service.Interfaces
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Core
Imports VALREVEX.Service.Data.Compact
Imports VALREVEX.Service.Observer
Imports VALREVEX.Service.Extensions
Imports VALREVEX.Service.Core.Extensions
Imports VALREVEX.Service.Data.DeviceTypes

Public Class valrevexOverheadAlloc
	Implements DatapointCustomControl

	''' <summary>
	''' Maps the designer checkboxes into slots 1 to 7 of the arrays; slot 0 stays empty, so every
	''' loop over these arrays runs from 1 to 7.
	''' </summary>
	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call
		Me.NMSCheckBoxes(1) = Me.Nms1
		Me.NMSCheckBoxes(2) = Me.Nms2
		Me.NMSCheckBoxes(3) = Me.Nms3
		Me.NMSCheckBoxes(4) = Me.Nms4
		Me.NMSCheckBoxes(5) = Me.Nms5
		Me.NMSCheckBoxes(6) = Me.Nms6
		Me.NMSCheckBoxes(7) = Me.Nms7

		Me.OwCheckBoxes(1) = Me.Ow1
		Me.OwCheckBoxes(2) = Me.Ow2
		Me.OwCheckBoxes(3) = Me.Ow3
		Me.OwCheckBoxes(4) = Me.Ow4
		Me.OwCheckBoxes(5) = Me.Ow5
		Me.OwCheckBoxes(6) = Me.Ow6
		Me.OwCheckBoxes(7) = Me.Ow7

		'Context menu
		cMenu.MenuItems.AddRange(New MenuItem() {cMenuItemCopy, cMenuItemPaste})
		cMenuItemCopy.Index = 0
		cMenuItemCopy.Text = "Copy"

		cMenuItemPaste.Index = 1
		cMenuItemPaste.Text = "Paste"

		' This goes through the overridden ContextMenu property below, so the menu is attached to
		' the combo box rather than to the control itself.
		Me.ContextMenu = cMenu
	End Sub

#Region "Privates"

	''' <summary>
	''' One-based group index; Init subtracts one before asking the unit for the group.
	''' </summary>
	Private m_grpIndex As Integer = 0
	Private m_dpArrayIndex As Integer = 0
	''' <summary>
	''' Zero-based datapoint indices filled by Init. DatapointAndArrayIndices reports them plus one,
	''' Configure and the undo arrays use them as they are, and SetValue subtracts one from its
	''' incoming index before comparing with them.
	''' </summary>
	Private m_dpNmsLocIndex As Integer
	Private m_dpNMSBytesIndex As Integer
	Private m_dpOWIndex As Integer
	''' <summary>
	''' Combo index of the last committed mode, or -1 when none is committed.
	''' </summary>
	Private m_NMSLocPrevIndex As Integer = -1
	''' <summary>
	''' Allowed mode values and their tags sit at matching positions; FillComboBox filters the
	''' values by the parity of the tag at the same position.
	''' </summary>
	Private m_NMSLocValueArray() As Object
	Private m_NMSLocTagArray() As Byte
	Private m_NMSBytesCheckedCount As Integer = 0
	''' <summary>
	''' Datapoint descriptions read in Init and raised through OnHelpDescriptionChange when the
	''' mouse enters the matching controls.
	''' </summary>
	Private m_NMSComboHelp As String = ""
	Private m_NMSCheckBoxHelp As String = ""
	Private m_OwCheckboxHelp As String = ""
	''' <summary>
	''' Undo stacks with one entry per Configure call; the item at Count is the newest, and the two
	''' collections are pushed and popped together so their entries stay paired.
	''' </summary>
	Private UndoIndicesCollection As New Collection
	Private UndoValuesCollection As New Collection
	''' <summary>
	''' Set by any change that differs from the committed snapshot; Configure and GetConfigureCount
	''' produce nothing while it is False.
	''' </summary>
	Private m_IsEdited As Boolean = False
	''' <summary>
	''' Copied from the unit in Init. When False, the flag boxes on the first row are
	''' read-protected, the combo uses the Simple style, and paste is disabled.
	''' </summary>
	Private m_IsLocal As Boolean = False
	''' <summary>
	''' Lets SetValue write a first-row box without NmsCheckedChanged applying its three-box limit.
	''' </summary>
	Private m_IsPasting As Boolean = False

	''' <summary>
	''' Chooses which allowed mode values FillComboBox lists and which tag offset SelectLabels and
	''' the combo handler read.
	''' </summary>
	Public Enum OpticRates
		None = 0
		STM = 1
		OC = 2
	End Enum
	Private m_OpticRate As OpticRates = OpticRates.None
	''' <summary>
	''' Only after a successful Init does a change of OpticRate refill the combo box.
	''' </summary>
	Private m_Initialized As Boolean = False

	''' <summary>
	''' Declared with upper bound 7, giving elements 0 to 7. The Values arrays hold the committed
	''' state that the boxes are compared against.
	''' </summary>
	Dim NMSCheckBoxes(7) As CheckBoxColored
	Dim NMSCheckBoxesValues(7) As Boolean

	Dim OwCheckBoxes(7) As CheckBoxColored
	Dim OwCheckBoxesValues(7) As Boolean

	''' <summary>
	''' Caption sets for the two flag rows; box i takes element i - 1. SelectLabels picks a set from
	''' the tag of the selected mode.
	''' </summary>
	Dim TohNMSLabelsArray() As String = {"DCC1", "DCC2", "DCC3", "DCC9", "DCC10", "DCC11", "DCC12"}
	Dim TohOwLabelsArray() As String = {"1 [E1]", "2 [E2]", "3 [DCC8]", "4 [DCC7]", "5 [DCC6]", "6 [DCC5]", "7 [DCC4]"}
	Dim PohNMSLabelsArray() As String = {"R3", "R4", "R5", "R6", "R7", "R8", "R9"}
	Dim PohOwLabelsArray() As String = {"1 [R16]", "2 [R15]", "3 [R14]", "4 [R13]", "5 [R12]", "6 [R11]", "7 [R10]"}

	'Context menu
	Private WithEvents cMenu As New ContextMenu
	Private WithEvents cMenuItemCopy As New MenuItem
	Private WithEvents cMenuItemPaste As New MenuItem
#End Region

#Region "Properties Create Edit"

	''' <summary>
	''' Redirected to the combo box, so right-clicks on the mode selector open the copy and paste
	''' menu.
	''' </summary>
	Public Overrides Property ContextMenu() As ContextMenu
		Get
			Return NmsModeComboBox.ContextMenu
		End Get
		Set(ByVal Value As ContextMenu)
			NmsModeComboBox.ContextMenu = Value
		End Set
	End Property

	<Category("_VistaNET"), Description("The subscription group index for this datapoint"), DefaultValue(0)> Public Property valrevexGrpIndex() As Integer
		Get
			Return m_grpIndex
		End Get
		Set(ByVal Value As Integer)
			m_grpIndex = Value
		End Set
	End Property

	''' <summary>
	''' Zero-based column of the mode datapoint; used as the array index for that datapoint in every
	''' row this control emits or reads.
	''' </summary>
	<Category("_VistaNET"), Description("The colunm number in the set of columns (if more than 1), zero-based")> Public Property valrevexDpArrayIndex() As Short
		Get
			Return m_dpArrayIndex
		End Get
		Set(ByVal Value As Short)
			m_dpArrayIndex = Value
		End Set
	End Property

	Public Sub GetValueArray(ByRef Values As System.Array)
		Values = Nothing
		'No values stored in the control
	End Sub

	Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
		ArrayIndices = Nothing
		'No exact indices in array
	End Sub

	Public Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
	Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange

	''' <summary>
	''' Every exception caught in this control is reported here with the control name and the method
	''' that failed.
	''' </summary>
	Public Event OnError(ByVal ex As System.Exception, ByVal Source As String) Implements valrevexCustomControl.OnError

	Public ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
		Get
			Return DatapointCustomControlTypes.CCT_OverheadAlloc
		End Get
	End Property

	Public ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
		Get
			Return DatapointAccess.Configure
		End Get
	End Property

	Public ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
		Get
			Return m_grpIndex
		End Get
	End Property

	''' <summary>
	''' Builds a 15 by 2 table of (datapoint index + 1, array index). Row 0 is the mode datapoint
	''' with its column, rows 1 to 7 are the first flag datapoint with array indices 1 to 7, and
	''' rows 8 to 14 are the second; for example icount = 3 fills rows 3 and 10.
	''' </summary>
	Public ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
		Get
			Try
				Dim icount As Integer
				Dim arrIndices As System.Array = Nothing
				arrIndices = System.Array.CreateInstance(System.Type.GetType("System.Int32"), 15, 2)
				arrIndices.SetValue(m_dpNmsLocIndex + 1, 0, 0)
				arrIndices.SetValue(m_dpArrayIndex, 0, 1)

				For icount = 1 To 7
					arrIndices.SetValue(m_dpNMSBytesIndex + 1, icount, 0)
					arrIndices.SetValue(icount, icount, 1)

					arrIndices.SetValue(m_dpOWIndex + 1, icount + 7, 0)
					arrIndices.SetValue(icount, icount + 7, 1)
				Next

				Return arrIndices
			Catch ex As System.Exception
				RaiseEvent OnError(ex, Me.Name & ".DpAndArrayIndices")
				Return Nothing
			End Try
		End Get
	End Property

	Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
		Get
			Return m_IsEdited
		End Get
	End Property

	''' <summary>
	''' BothSides is ignored; the count is the number of items that differ from the snapshot.
	''' </summary>
	Public Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
		Return GetConfigureCount()
	End Function

	''' <summary>
	''' Length of the newest undo array, which is the number of items the next Undo will hand back;
	''' 0 when the stack is empty.
	''' </summary>
	Public ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
		Get
			If UndoValuesCollection.Count = 0 Then Return 0
			Return CType(UndoValuesCollection.Item(UndoValuesCollection.Count), System.Array).Length
		End Get
	End Property

	''' <summary>
	''' Returns Nothing, which converts to 0 for a Byte.
	''' </summary>
	Function ValueTag(ByVal Val As Object) As Byte
		Return Nothing
	End Function

	''' <summary>
	''' Obj must be an IUnit. A Nothing unit returns with the state unchanged, while any other
	''' failure, such as a datapoint name the group does not have, disables the control.
	''' </summary>
	Public Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
		Dim _unit As Service.Data.IUnit
		Dim _group As Service.Data.IGroup
		Dim _dp As Service.Data.IDatapoint
		Dim _grpIndex As Integer

		Try
			_unit = CType(Obj, Service.Data.IUnit)
			If _unit Is Nothing Then Return

			_grpIndex = m_grpIndex - 1
			_group = _unit.Groups(_grpIndex)

			m_IsLocal = _unit.IsLocal

			' datapoint read only by default to defined in vist
			For icount As Integer = 1 To 7
				' Remote units make the first-row boxes read-protected, and NmsCheckedChanged then
				' snaps every click back to the snapshot.
				NMSCheckBoxes(icount).ReadProtected = Not m_IsLocal
			Next

			'Set nethelps first
			_dp = Nothing
			m_dpNMSBytesIndex = _unit.DatapointIndexByName(_grpIndex, "NmsChan")
			_dp = _group.Datapoints(m_dpNMSBytesIndex)
			m_NMSCheckBoxHelp = _dp.Description
			m_dpOWIndex = _unit.DatapointIndexByName(_grpIndex, "OwChan")
			_dp = _group.Datapoints(m_dpOWIndex)
			m_OwCheckboxHelp = _dp.Description
			m_dpNmsLocIndex = _group.DatapointIndexByName("NmsMode")
			_dp = _group.Datapoints(m_dpNmsLocIndex)
			m_NMSComboHelp = _dp.Description

			' _dp still holds the mode datapoint here, so the tags and values come from its
			' allowed lists.
			m_NMSLocTagArray = _dp.AllowedTags
			m_NMSLocValueArray = _dp.AllowedValues

			' Set before FillComboBox so that later OpticRate changes are allowed to refill the
			' list.
			m_Initialized = True
			m_IsEdited = False
			FillComboBox()

			' Data is optional; without it the boxes keep their current state until
			' RefreshFromArray is called.
			If Data IsNot Nothing Then RefreshFromArray(Data)

		Catch ex As System.Exception
			' A failed Init disables the control and clears the init flag, so OpticRate stops
			' refilling the combo box.
			Enabled = False
			m_Initialized = False
			RaiseEvent OnError(ex, Me.Name & ".Init")
		End Try
	End Sub


	''' <summary>
	''' Each element of GroupData, taken at a datapoint index, is that datapoint's value array; the
	''' flags are read at positions 1 to 7 as strings. Skipped while edits are pending, so incoming
	''' data does not overwrite them.
	''' </summary>
	Public Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
		Dim partArray As System.Array
		Dim icount As Integer ' loop counter
		Try
			' only show in control if it is enabled and the user is not editing seen data.
			If Me.Enabled And Not m_IsEdited Then
				If GroupData IsNot Nothing Then
					partArray = CType(GroupData.GetValue(m_dpNmsLocIndex), System.Array)
					If partArray IsNot Nothing Then
						' The value's position in the full allowed list is folded to 0 or 1 by Mod
						' 2. For example, position 3 gives combo index 1, and a value not found
						' gives -1 Mod 2 = -1, which means no selection.
						Dim sIndex As Integer = System.Array.IndexOf(m_NMSLocValueArray, partArray.GetValue(m_dpArrayIndex).ToString())
						' The committed index is set before SelectedIndex, so the change handler
						' sees no difference and does not flag an edit.
						m_NMSLocPrevIndex = sIndex Mod 2
						' orginal checkbox values
						Me.NmsModeComboBox.SelectedIndex = m_NMSLocPrevIndex

						partArray = CType(GroupData.GetValue(m_dpNMSBytesIndex), System.Array)
						' Each snapshot is written before its checkbox, so the CheckedChanged
						' handler finds them equal and does not mark the control edited.
						For icount = 1 To 7
							' Insert groupdata to checkbox array
							NMSCheckBoxesValues(icount) = StringToBoolean(CType(partArray.GetValue(icount), String))
							' Insert groupdata to checkboxes
							NMSCheckBoxes(icount).Checked = NMSCheckBoxesValues(icount)
						Next

						partArray = CType(GroupData.GetValue(m_dpOWIndex), System.Array)
						For icount = 1 To 7
							' Insert groupdata to checkbox array
							OwCheckBoxesValues(icount) = StringToBoolean(CType(partArray.GetValue(icount), String))
							' Insert groupdata to checkboxes
							OwCheckBoxes(icount).Checked = OwCheckBoxesValues(icount)
						Next

						' All boxes are recoloured at once after the bulk load.
						UpdateNMSCheckBoxesView()
						UpdateOwCheckBoxesView()
					End If
				End If
			End If
		Catch ex As System.Exception
			RaiseEvent OnError(ex, Me.Name & ".RefreshFromArray")
		End Try
	End Sub


	''' <summary>
	''' Puts the combo box and every box back to the snapshot. The CheckedChanged handlers that fire
	''' find no difference, and errors are swallowed.
	''' </summary>
	Public Sub Cancel() Implements DatapointCustomControl.Cancel
		Dim icount As Integer ' loop counter
		Try
			If m_IsEdited Then
				Me.NmsModeComboBox.SelectedIndex = m_NMSLocPrevIndex

				' orginal checkbox values
				For icount = 1 To 7
					' restore checkbox values from array
					NMSCheckBoxes(icount).Checked = NMSCheckBoxesValues(icount)
					OwCheckBoxes(icount).Checked = OwCheckBoxesValues(icount)
				Next

				UpdateNMSCheckBoxesView()
				UpdateOwCheckBoxesView()
				' The flag is cleared before UpdateComboBoxView so the combo box loses its Wheat
				' tint.
				m_IsEdited = False
				UpdateComboBoxView()
			End If
		Catch
		End Try
	End Sub

	''' <summary>
	''' Emits changed items in the order: mode, then first-row boxes 1 to 7, then second-row boxes 1
	''' to 7. For example, if only first-row box 2 was checked and second-row box 5 was unchecked,
	''' you get two rows, (first flag datapoint, 2) = "Enabled" and (second flag datapoint, 5) =
	''' "-", with undo values "-" and "Enabled".
	''' </summary>
	Public Sub Configure(ByVal BothSides As Boolean, ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Configure
		Dim icount As Integer ' loop counter
		Dim numValues As Integer
		Dim itemCount As Integer
		Dim ArrUndoIndex As System.Array
		Dim ArrUndoValues As System.Array

		Values = Nothing
		ArrayIndices = Nothing

		' With nothing edited, both outputs stay Nothing and nothing is pushed onto the undo
		' stacks.
		If Not m_IsEdited Then Exit Sub

		Try
			numValues = GetConfigureCount()
			' Sized by GetConfigureCount, which applies the same comparisons as the loops below,
			' so itemCount ends exactly at numValues.
			ArrayIndices = System.Array.CreateInstance(System.Type.GetType("System.Int32"), numValues, 2)
			Values = System.Array.CreateInstance(System.Type.GetType("System.Object"), numValues)

			ArrUndoIndex = System.Array.CreateInstance(System.Type.GetType("System.Int32"), numValues, 2)
			ArrUndoValues = System.Array.CreateInstance(System.Type.GetType("System.Object"), numValues)

			itemCount = 0

			' NMS Location ComboBox
			If Me.NmsModeComboBox.SelectedIndex <> m_NMSLocPrevIndex Then
				ArrayIndices.SetValue(m_dpNmsLocIndex, itemCount, 0)
				ArrayIndices.SetValue(m_dpArrayIndex, itemCount, 1)
				Values.SetValue(Me.NmsModeComboBox.Text, itemCount)

				ArrUndoIndex.SetValue(m_dpNmsLocIndex, itemCount, 0)
				ArrUndoIndex.SetValue(m_dpArrayIndex, itemCount, 1)
				' The undo value for the mode is the item at the committed index, or Nothing if
				' nothing was selected before.
				ArrUndoValues.SetValue(If(m_NMSLocPrevIndex >= 0, Me.NmsModeComboBox.Items(m_NMSLocPrevIndex), Nothing), itemCount)

				itemCount += 1
			End If

			' NMS Bytes
			For icount = 1 To 7
				' Checkbox changed ?
				If Me.NMSCheckBoxes(icount).Checked <> NMSCheckBoxesValues(icount) Then
					' change values
					ArrayIndices.SetValue(m_dpNMSBytesIndex, itemCount, 0)
					ArrayIndices.SetValue(icount, itemCount, 1)

					ArrUndoIndex.SetValue(m_dpNMSBytesIndex, itemCount, 0)
					ArrUndoIndex.SetValue(icount, itemCount, 1)

					Values.SetValue(BooleanToString(NMSCheckBoxes(icount).Checked), itemCount)
					' A flag has two states, so the inverse of the current box equals its snapshot
					' value.
					ArrUndoValues.SetValue(BooleanToString(Not NMSCheckBoxes(icount).Checked), itemCount)

					' increase counter
					itemCount += 1
				End If
			Next

			' Ow Bytes
			For icount = 1 To 7
				' Checkbox changed ?
				If Me.OwCheckBoxes(icount).Checked <> OwCheckBoxesValues(icount) Then
					' change values
					ArrayIndices.SetValue(m_dpOWIndex, itemCount, 0)
					ArrayIndices.SetValue(icount, itemCount, 1)

					ArrUndoIndex.SetValue(m_dpOWIndex, itemCount, 0)
					ArrUndoIndex.SetValue(icount, itemCount, 1)

					Values.SetValue(BooleanToString(OwCheckBoxes(icount).Checked), itemCount)
					ArrUndoValues.SetValue(BooleanToString(Not OwCheckBoxes(icount).Checked), itemCount)

					' increase counter
					itemCount += 1
				End If
			Next

			' make a copy of the values array and put it in the undo collection
			UndoValuesCollection.Add(ArrUndoValues)
			UndoIndicesCollection.Add(ArrUndoIndex)

		Catch ex As System.Exception
			RaiseEvent OnError(ex, Me.Name & ".Configure")
		End Try
	End Sub

	''' <summary>
	''' Acts only while edited. Success makes the current boxes and selection the new snapshot and
	''' clears the tints; NothingToDo discards the undo entry the preceding Configure pushed. Any
	''' other result leaves the edits pending.
	''' </summary>
	Public Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
		Dim icount As Integer ' loop counter
		Try
			If m_IsEdited Then
				Select Case Result
					Case ConfigureResult.Success
						'store checkbox value to array
						m_NMSLocPrevIndex = Me.NmsModeComboBox.SelectedIndex
						For icount = 1 To 7
							NMSCheckBoxesValues(icount) = NMSCheckBoxes(icount).Checked
							OwCheckBoxesValues(icount) = OwCheckBoxes(icount).Checked
						Next
						UpdateNMSCheckBoxesView()
						UpdateOwCheckBoxesView()
						m_IsEdited = False
						UpdateComboBoxView()
					Case ConfigureResult.NothingToDo
						'not allways sent to use undo before!!!
						If UndoValuesCollection.Count > 0 Then
							UndoValuesCollection.Remove(UndoValuesCollection.Count)
						End If
						If UndoIndicesCollection.Count > 0 Then
							UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
						End If
				End Select
			End If
		Catch
		End Try
	End Sub

	''' <summary>
	''' Pops the newest undo pair and returns it for the caller to send, or Nothing for both when
	''' the stack is empty. The current combo index then becomes the committed one and the edit flag
	''' is cleared.
	''' </summary>
	Public Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
		Values = Nothing
		ArrayIndices = Nothing

		Try
			If UndoValuesCollection.Count > 0 Then
				Values = UndoValuesCollection.Item(UndoValuesCollection.Count)
				UndoValuesCollection.Remove(UndoValuesCollection.Count)

				ArrayIndices = UndoIndicesCollection.Item(UndoIndicesCollection.Count)
				UndoIndicesCollection.Remove(UndoIndicesCollection.Count)

				If m_NMSLocPrevIndex <> Me.NmsModeComboBox.SelectedIndex Then
					m_NMSLocPrevIndex = Me.NmsModeComboBox.SelectedIndex
				End If

				UpdateNMSCheckBoxesView()
				UpdateOwCheckBoxesView()

				m_IsEdited = False
				UpdateComboBoxView()
			End If
		Catch
		End Try
	End Sub

	''' <summary>
	''' Returns the control to its state before Init: selection, rate, flags, the contents of the
	''' allowed lists and the undo values are all cleared, and m_Initialized is False until Init
	''' runs again.
	''' </summary>
	Public Sub Reset()
		Dim icount As Integer
		Try
			m_NMSLocPrevIndex = -1
			Me.NmsModeComboBox.SelectedIndex = -1

			m_OpticRate = OpticRates.None

			For icount = 1 To 7
				NMSCheckBoxesValues(icount) = False
				NMSCheckBoxes(icount).Checked = False

				OwCheckBoxesValues(icount) = False
				OwCheckBoxes(icount).Checked = False
			Next

			' Array.Clear zeroes the tags and sets the values to Nothing while keeping the array
			' lengths.
			If m_NMSLocTagArray IsNot Nothing Then System.Array.Clear(m_NMSLocTagArray, 0, m_NMSLocTagArray.Length)
			If m_NMSLocValueArray IsNot Nothing Then System.Array.Clear(m_NMSLocValueArray, 0, m_NMSLocValueArray.Length)

			If UndoValuesCollection.Count > 0 Then
				' Collection is one-based, so removal walks down from Count to 1.
				For icount = UndoValuesCollection.Count To 1 Step -1
					UndoValuesCollection.Remove(icount)
				Next
			End If

			m_IsEdited = False
			m_Initialized = False
		Catch
		End Try
	End Sub

	''' <summary>
	''' Clears only the displayed and snapshot values; indices, undo stacks, the edit flag and the
	''' init state are kept.
	''' </summary>
	Public Sub ResetData()
		Dim icount As Integer
		Try
			Me.NmsModeComboBox.SelectedIndex = -1

			For icount = 1 To 7
				NMSCheckBoxesValues(icount) = False
				NMSCheckBoxes(icount).Checked = False

				OwCheckBoxesValues(icount) = False
				OwCheckBoxes(icount).Checked = False
			Next
		Catch
		End Try
	End Sub

	''' <summary>
	''' DatapointIndex is one-based and is matched against the three stored indices. ArrayIndex
	''' selects box 1 to 7 for the flag datapoints. OnValueChange fires whenever the control is
	''' edited afterwards, including when it already was.
	''' </summary>
	Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
		Dim _DpIndex As Integer
		Dim sIndex As Integer
		Dim state As Boolean
		Try
			_DpIndex = DatapointIndex - 1
			' orginal combobox values
			If _DpIndex = m_dpNmsLocIndex Then
				If Not m_IsLocal Then Exit Sub
				sIndex = System.Array.IndexOf(m_NMSLocValueArray, Value.ToString())
				' Same Mod 2 folding as RefreshFromArray, so a pasted value lands on the same
				' combo slot as loaded data.
				sIndex = sIndex Mod 2
				' Equal to the committed index, so the method leaves without touching the edit
				' flag.
				If m_NMSLocPrevIndex = sIndex Then Exit Sub

				Me.NmsModeComboBox.SelectedIndex = sIndex
				m_IsEdited = True
				UpdateComboBoxView()
			ElseIf _DpIndex = m_dpNMSBytesIndex Then
				' Index 0 is rejected because slot 0 holds no box; an index above 7 throws and is
				' reported through OnError.
				If ArrayIndex < 1 Then Exit Sub
				' orginal checkbox values and checkbox state
				If m_IsLocal Then
					state = StringToBoolean(CType(Value, String))
					If state <> NMSCheckBoxesValues(ArrayIndex) Then m_IsEdited = True

					If state = NMSCheckBoxes(ArrayIndex).Checked Then
					Else
						' Lets a pasted value check a fourth box without NmsCheckedChanged
						' reverting it; the flag is cleared straight after, so user clicks keep
						' the limit.
						m_IsPasting = True
						NMSCheckBoxes(ArrayIndex).Checked = state
					End If
					m_IsPasting = False

					UpdateNMSCheckBoxesView(ArrayIndex)
				End If
			ElseIf _DpIndex = m_dpOWIndex Then
				If ArrayIndex < 1 Then Exit Sub
				' Second-row boxes 1 to 5 are always accepted, and boxes 6 and 7 only while
				' visible, since some STM modes hide them.
				If ArrayIndex < 6 OrElse OwCheckBoxes(ArrayIndex).Visible Then
					' orginal checkbox values and checkbox state
					state = StringToBoolean(CType(Value, String))
					If state <> OwCheckBoxesValues(ArrayIndex) Then
						m_IsEdited = True
					End If
					If state = OwCheckBoxes(ArrayIndex).Checked Then
					Else
						OwCheckBoxes(ArrayIndex).Checked = state
					End If
					UpdateOwCheckBoxesView(ArrayIndex)
				End If
			End If

			If m_IsEdited Then RaiseEvent OnValueChange()

		Catch ex As System.Exception
			RaiseEvent OnError(ex, Me.Name & ".SetValue")
		End Try
	End Sub

	''' <summary>
	''' Counts the mode plus each differing box, at most 15; returns 0 when nothing is edited or on
	''' any error.
	''' </summary>
	Private Function GetConfigureCount() As Integer
		Dim numValues As Integer = 0
		Dim icount As Integer

		Try
			If Not m_IsEdited Then Return 0

			' Orginal combobox values
			If Me.NmsModeComboBox.SelectedIndex <> m_NMSLocPrevIndex Then
				numValues += 1
			End If

			' orginal checkbox values and checkbox state
			For icount = 1 To 7
				If Me.NMSCheckBoxes(icount).Checked <> NMSCheckBoxesValues(icount) Then numValues += 1
				If Me.OwCheckBoxes(icount).Checked <> OwCheckBoxesValues(icount) Then numValues += 1
			Next
			Return numValues
		Catch
			Return 0
		End Try
	End Function


	''' <summary>
	''' The setter refills the combo box only when the rate actually changes and Init has succeeded.
	''' </summary>
	Public Property OpticRate() As OpticRates
		Get
			Return m_OpticRate
		End Get
		Set(ByVal Value As OpticRates)
			Try
				If m_OpticRate <> Value Then
					m_OpticRate = Value
					If m_Initialized Then FillComboBox()
				End If
			Catch
			End Try
		End Set
	End Property

	''' <summary>
	''' OC and None list the values whose tag is odd, and STM lists those whose tag is even. For
	''' example, with tags 1, 2, 3 at positions 0 to 2, OC lists positions 0 and 2 and STM lists
	''' only position 1.
	''' </summary>
	Private Sub FillComboBox()
		Dim icount As Integer
		Try
			If m_NMSLocValueArray IsNot Nothing Then
				Dim LastIndex As Integer = Me.NmsModeComboBox.SelectedIndex
				Me.NmsModeComboBox.Items.Clear()

				Select Case m_OpticRate
					Case OpticRates.OC
						For icount = 0 To m_NMSLocValueArray.Length - 1
							If m_NMSLocTagArray(icount) Mod 2 = 1 Then Me.NmsModeComboBox.Items.Add(m_NMSLocValueArray(icount))
						Next
					Case OpticRates.STM
						For icount = 0 To m_NMSLocValueArray.Length - 1
							If m_NMSLocTagArray(icount) Mod 2 = 0 Then Me.NmsModeComboBox.Items.Add(m_NMSLocValueArray(icount))
						Next
					Case Else
						For icount = 0 To m_NMSLocValueArray.Length - 1
							If m_NMSLocTagArray(icount) Mod 2 = 1 Then Me.NmsModeComboBox.Items.Add(m_NMSLocValueArray(icount))
						Next
				End Select

				' Reselects by position rather than by text, which fires SelectedIndexChanged
				' again.
				If LastIndex >= 0 Then Me.NmsModeComboBox.SelectedIndex = LastIndex
			End If
		Catch ex As System.Exception
			RaiseEvent OnError(ex, Me.Name & ".FillComboBox")
		End Try
	End Sub

	''' <summary>
	''' Reads the selected entry's tag at SelectedIndex plus 2 under STM and plus 0 otherwise. A tag
	''' below 3 uses the Toh captions; tag 4 uses the Poh captions for the first row and plain
	''' numbers for the second; any other tag uses the Poh captions for both rows.
	''' </summary>
	Private Sub SelectLabels()
		Dim icount As Integer
		Dim jcount As Integer
		Dim tmpTagIndex As Integer
		Dim tmpBaseIndex As Integer

		Try
			tmpTagIndex = Me.NmsModeComboBox.SelectedIndex
			If tmpTagIndex >= 0 Then
				tmpBaseIndex = 0
				If m_OpticRate = OpticRates.STM Then tmpBaseIndex = 2

				If m_NMSLocTagArray(tmpTagIndex + tmpBaseIndex) < 3 Then
					For icount = 1 To NMSCheckBoxes.GetUpperBound(0)
						NMSCheckBoxes(icount).Text = Me.TohNMSLabelsArray(icount - 1)
					Next
					For jcount = 1 To OwCheckBoxes.GetUpperBound(0)
						OwCheckBoxes(jcount).Text = Me.TohOwLabelsArray(jcount - 1)
					Next
				Else
					For icount = 1 To NMSCheckBoxes.GetUpperBound(0)
						NMSCheckBoxes(icount).Text = Me.PohNMSLabelsArray(icount - 1)
					Next
					If m_NMSLocTagArray(tmpTagIndex + tmpBaseIndex) = 4 Then
						For jcount = 1 To OwCheckBoxes.GetUpperBound(0)
							OwCheckBoxes(jcount).Text = jcount.ToString
						Next
					Else
						For jcount = 1 To OwCheckBoxes.GetUpperBound(0)
							OwCheckBoxes(jcount).Text = Me.PohOwLabelsArray(jcount - 1)
						Next
					End If
				End If
			End If
		Catch ex As System.Exception
			RaiseEvent OnError(ex, Me.Name & ".SelectLabels")
		End Try

	End Sub

	''' <summary>
	''' Only the exact string "Enabled" is True; any other text, including Nothing, is False.
	''' </summary>
	Private Function StringToBoolean(ByVal str As String) As Boolean
		Try
			If str = "Enabled" Then Return True
		Catch
		End Try
		Return False
	End Function


	''' <summary>
	''' Inverse of StringToBoolean: True gives "Enabled" and False gives "-", so values round-trip.
	''' </summary>
	Private Function BooleanToString(ByVal checked As Boolean) As String
		Try
			If checked Then Return "Enabled"
		Catch
		End Try

		Return "-"
	End Function

	''' <summary>
	''' Remote units get the Simple style, local units DropDown.
	''' </summary>
	Private Sub SetComboBoxStyle(ByVal isSimple As Boolean)
		Try
			If isSimple Then
				NmsModeComboBox.DropDownStyle = ComboBoxStyle.Simple
			Else
				NmsModeComboBox.DropDownStyle = ComboBoxStyle.DropDown
			End If
		Catch
		End Try
	End Sub

	''' <summary>
	''' Grey for remote units, Wheat when a local selection differs from the committed one while
	''' edited, and the window colour otherwise.
	''' </summary>
	Private Sub UpdateComboBoxView()
		Try
			SetComboBoxStyle(Not m_IsLocal)
			If Not m_IsLocal Then
				Me.NmsModeComboBox.BackColor = System.Drawing.SystemColors.Control
			ElseIf Me.NmsModeComboBox.SelectedIndex <> m_NMSLocPrevIndex AndAlso m_IsEdited Then
				Me.NmsModeComboBox.BackColor = Color.Wheat
			Else
				Me.NmsModeComboBox.BackColor = System.Drawing.SystemColors.Window
			End If
		Catch ex As System.Exception
			RaiseEvent OnError(ex, Me.Name & ".UpdateComboBoxView")
		End Try
	End Sub

	''' <summary>
	''' ckIndex 0 recolours all seven boxes. Read-protection takes priority over the changed tint.
	''' </summary>
	Private Sub UpdateNMSCheckBoxesView(Optional ByVal ckIndex As Integer = 0)
		Dim icount As Integer
		Try
			If ckIndex > 0 Then
				If NMSCheckBoxes(ckIndex).ReadProtected Then
					NMSCheckBoxes(ckIndex).CheckBoxColor = SystemColors.Control
				ElseIf NMSCheckBoxesValues(ckIndex) <> NMSCheckBoxes(ckIndex).Checked Then
					NMSCheckBoxes(ckIndex).CheckBoxColor = Color.Wheat
				Else
					NMSCheckBoxes(ckIndex).CheckBoxColor = SystemColors.Window
				End If
			Else
				For icount = 1 To 7
					If NMSCheckBoxes(icount).ReadProtected Then
						NMSCheckBoxes(icount).CheckBoxColor = SystemColors.Control
					ElseIf NMSCheckBoxesValues(icount) <> NMSCheckBoxes(icount).Checked Then
						NMSCheckBoxes(icount).CheckBoxColor = Color.Wheat
					Else
						NMSCheckBoxes(icount).CheckBoxColor = SystemColors.Window
					End If
				Next
			End If
		Catch ex As System.Exception
			RaiseEvent OnError(ex, Me.Name & ".UpdateNMSCheckBoxesView")
		End Try
	End Sub

	''' <summary>
	''' Same tinting as the first row but with no read-protection check.
	''' </summary>
	Private Sub UpdateOwCheckBoxesView(Optional ByVal ckIndex As Integer = 0)
		Dim icount As Integer
		Try
			If ckIndex > 0 Then
				If OwCheckBoxesValues(ckIndex) <> OwCheckBoxes(ckIndex).Checked Then
					OwCheckBoxes(ckIndex).CheckBoxColor = Color.Wheat
				Else
					OwCheckBoxes(ckIndex).CheckBoxColor = SystemColors.Window
				End If
			Else
				For icount = 1 To 7
					If OwCheckBoxesValues(icount) <> OwCheckBoxes(icount).Checked Then
						OwCheckBoxes(icount).CheckBoxColor = Color.Wheat
					Else
						OwCheckBoxes(icount).CheckBoxColor = SystemColors.Window
					End If
				Next
			End If
		Catch ex As System.Exception
			RaiseEvent OnError(ex, Me.Name & ".UpdateOwCheckBoxesView")
		End Try
	End Sub

#End Region

#Region "Event Handler"

	''' <summary>
	''' Read-protected boxes are set back to their snapshot, which re-enters this handler and then
	''' finds them equal. Local clicks may leave at most three first-row boxes checked. For example,
	''' with 1, 2 and 3 checked, checking 5 counts 4, so box 5 is unchecked again and no edit is
	''' flagged.
	''' </summary>
	Private Sub NmsCheckedChanged(ByVal ckIndex As Integer)
		Try
			If NMSCheckBoxes(ckIndex).ReadProtected Then
				NMSCheckBoxes(ckIndex).Checked = NMSCheckBoxesValues(ckIndex)
			Else
				If m_IsLocal AndAlso Not m_IsPasting Then
					If NMSCheckBoxes(ckIndex).Checked Then
						Dim ckCount As Integer = 0
						For fIndex As Integer = 1 To 7
							If NMSCheckBoxes(fIndex).Checked Then ckCount += 1
						Next
						If ckCount > 3 Then NMSCheckBoxes(ckIndex).Checked = Not NMSCheckBoxes(ckIndex).Checked

					End If
				End If

				If NMSCheckBoxesValues(ckIndex) <> NMSCheckBoxes(ckIndex).Checked Then
					m_IsEdited = True
					RaiseEvent OnValueChange()
				End If
			End If
			UpdateNMSCheckBoxesView(ckIndex)
		Catch ex As System.Exception
			RaiseEvent OnError(ex, Me.Name & ".NmsCheckedChanged")
		End Try
	End Sub

	''' <summary>
	''' The second row has no limit; any difference from the snapshot flags an edit.
	''' </summary>
	Private Sub OwCheckedChanged(ByVal ckIndex As Integer)
		Try
			If OwCheckBoxesValues(ckIndex) <> OwCheckBoxes(ckIndex).Checked Then
				m_IsEdited = True
				RaiseEvent OnValueChange()
			End If
			UpdateOwCheckBoxesView(ckIndex)
		Catch ex As System.Exception
			RaiseEvent OnError(ex, Me.Name & ".OwCheckedChanged")
		End Try
	End Sub


	''' <summary>
	''' Updates the captions, then under STM hides the first-row boxes, second-row boxes 6 and 7 and
	''' the label when the selected entry's tag, read at offset 2, is 4 or more. Hidden boxes are
	''' forced to a fixed pattern; visible boxes are restored from the snapshot. Each Checked
	''' assignment runs through the per-box handlers.
	''' </summary>
	Private Sub NmsModeComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NmsModeComboBox.SelectedIndexChanged
		Dim ckIndex As Integer
		Dim isVisible As Boolean

		Try
			SelectLabels()
			isVisible = True
			If Me.NmsModeComboBox.SelectedIndex >= 0 AndAlso m_OpticRate = OpticRates.STM Then
				isVisible = (m_NMSLocTagArray(Me.NmsModeComboBox.SelectedIndex + 2) < 4)
			End If

			ckIndex = 0
			For ckIndex = 1 To NMSCheckBoxes.GetUpperBound(0)
				NMSCheckBoxes(ckIndex).Visible = isVisible
			Next
			OwCheckBoxes(6).Visible = isVisible
			OwCheckBoxes(7).Visible = isVisible
			lblNmsChanDCC.Visible = isVisible

			If isVisible Then
				For ckIndex = 1 To 7
					NMSCheckBoxes(ckIndex).Checked = NMSCheckBoxesValues(ckIndex)
				Next
				OwCheckBoxes(6).Checked = OwCheckBoxesValues(6)
				OwCheckBoxes(7).Checked = OwCheckBoxesValues(7)
			Else
				NMSCheckBoxes(1).Checked = False
				NMSCheckBoxes(2).Checked = False
				NMSCheckBoxes(3).Checked = False
				NMSCheckBoxes(4).Checked = True
				NMSCheckBoxes(5).Checked = True
				NMSCheckBoxes(6).Checked = True
				NMSCheckBoxes(7).Checked = False

				OwCheckBoxes(6).Checked = False ' not used
				OwCheckBoxes(7).Checked = False
			End If

			UpdateNMSCheckBoxesView()
			UpdateOwCheckBoxesView()

			' The mode counts as edited only on a local unit and only when it differs from the
			' committed index.
			If m_IsLocal AndAlso Me.NmsModeComboBox.SelectedIndex <> m_NMSLocPrevIndex Then
				m_IsEdited = True
				RaiseEvent OnValueChange()
			End If

			UpdateComboBoxView()
		Catch ex As System.Exception
			RaiseEvent OnError(ex, Me.Name & ".NmsModeComboBox_SelectedIndexChanged")
		End Try
	End Sub

	''' <summary>
	''' Each of Nms1 to Nms7 and Ow1 to Ow7 forwards its fixed position, which matches the slot the
	''' constructor gave that box.
	''' </summary>
	Private Sub Nms1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nms1.CheckedChanged
		Try
			NmscheckedChanged(1)
		Catch ex As System.Exception
			RaiseEvent OnError(ex, Me.Name & ".Nms1_CheckedChanged")
		End Try
	End Sub

	Private Sub Nms2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nms2.CheckedChanged
		Try
			NmscheckedChanged(2)
		Catch ex As System.Exception
			RaiseEvent OnError(ex, Me.Name & ".Nms2_CheckedChanged")
		End Try
	End Sub


	Private Sub Nms3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nms3.CheckedChanged
		Try
			NmscheckedChanged(3)
		Catch ex As System.Exception
			RaiseEvent OnError(ex, Me.Name & ".Nms3_CheckedChanged")
		End Try
	End Sub

	Private Sub Nms4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nms4.CheckedChanged
		Try
			NmscheckedChanged(4)
		Catch ex As System.Exception
			RaiseEvent OnError(ex, Me.Name & ".Nms4_CheckedChanged")
		End Try
	End Sub

	Private Sub Nms5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nms5.CheckedChanged
		Try
			NmscheckedChanged(5)
		Catch ex As System.Exception
			RaiseEvent OnError(ex, Me.Name & ".Nms5_CheckedChanged")
		End Try
	End Sub

	Private Sub Nms6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nms6.CheckedChanged
		Try
			NmscheckedChanged(6)
		Catch ex As System.Exception
			RaiseEvent OnError(ex, Me.Name & ".Nms6_CheckedChanged")
		End Try
	End Sub

	Private Sub Nms7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nms7.CheckedChanged
		Try
			NmscheckedChanged(7)
		Catch ex As System.Exception
			RaiseEvent OnError(ex, Me.Name & ".Nms7_CheckedChanged")
		End Try
	End Sub


	Private Sub Ow1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ow1.CheckedChanged
		Try
			OwcheckedChanged(1)
		Catch ex As System.Exception
			RaiseEvent OnError(ex, Me.Name & ".Ow1_CheckedChanged")
		End Try
	End Sub

	Private Sub Ow2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ow2.CheckedChanged
		Try
			OwcheckedChanged(2)
		Catch ex As System.Exception
			RaiseEvent OnError(ex, Me.Name & ".Ow2_CheckedChanged")
		End Try
	End Sub


	Private Sub Ow3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ow3.CheckedChanged
		Try
			OwcheckedChanged(3)
		Catch ex As System.Exception
			RaiseEvent OnError(ex, Me.Name & ".Ow3_CheckedChanged")
		End Try
	End Sub

	Private Sub Ow4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ow4.CheckedChanged
		Try
			OwcheckedChanged(4)
		Catch ex As System.Exception
			RaiseEvent OnError(ex, Me.Name & ".Ow4_CheckedChanged")
		End Try
	End Sub

	Private Sub Ow5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ow5.CheckedChanged
		Try
			OwcheckedChanged(5)
		Catch ex As System.Exception
			RaiseEvent OnError(ex, Me.Name & ".Ow5_CheckedChanged")
		End Try
	End Sub

	Private Sub Ow6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ow6.CheckedChanged
		Try
			OwcheckedChanged(6)
		Catch ex As System.Exception
			RaiseEvent OnError(ex, Me.Name & ".Ow6_CheckedChanged")
		End Try
	End Sub

	Private Sub Ow7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ow7.CheckedChanged
		Try
			OwcheckedChanged(7)
		Catch ex As System.Exception
			RaiseEvent OnError(ex, Me.Name & ".Ow7_CheckedChanged")
		End Try
	End Sub

	''' <summary>
	''' Copies only the combo box text, not the flags.
	''' </summary>
	Private Sub cMenuItemCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cMenuItemCopy.Click
		Try
			Clipboard.SetDataObject(Me.NmsModeComboBox.Text)
		Catch
		End Try
	End Sub

	''' <summary>
	''' Only on local units. The clipboard text must match a listed item exactly; selecting it runs
	''' SelectedIndexChanged as well. A clipboard holding no text makes ToString fail, which is
	''' reported through OnError.
	''' </summary>
	Private Sub MenuItemPaste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cMenuItemPaste.Click
		Dim isFound As Boolean
		Dim tempStr As String
		Try
			If m_IsLocal Then
				tempStr = Clipboard.GetDataObject.GetData("System.String").ToString
				isFound = False
				For icount As Integer = 0 To Me.NmsModeComboBox.Items.Count - 1
					If Me.NmsModeComboBox.Items(icount).ToString = tempStr Then
						Me.NmsModeComboBox.SelectedItem = tempStr
						isFound = True
						Exit For
					End If
				Next
				If isFound AndAlso Me.NmsModeComboBox.SelectedIndex <> m_NMSLocPrevIndex Then
					m_IsEdited = True
					RaiseEvent OnValueChange()
				End If
			End If
		Catch ex As System.Exception
			RaiseEvent OnError(ex, Me.Name & ".Paste")
		End Try
	End Sub

	''' <summary>
	''' Re-evaluated on each popup, so paste follows the current local state.
	''' </summary>
	Private Sub cMenu_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cMenu.Popup
		cMenuItemPaste.Enabled = m_IsLocal
	End Sub

	''' <summary>
	''' Entering a control raises its help text and leaving raises an empty string; the three groups
	''' below follow the same pattern.
	''' </summary>
	Private Sub NmsModeComboBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles NmsModeComboBox.MouseEnter, lblNmsMode.MouseEnter
		Try
			RaiseEvent OnHelpDescriptionChange(m_NMSComboHelp)
		Catch
		End Try
	End Sub

	Private Sub NmsModeComboBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles NmsModeComboBox.MouseLeave, lblNmsMode.MouseLeave
		Try
			RaiseEvent OnHelpDescriptionChange("")
		Catch
		End Try
	End Sub

	Private Sub Nms_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nms1.MouseEnter, Nms2.MouseEnter, Nms2.MouseEnter, Nms3.MouseEnter, Nms4.MouseEnter, Nms5.MouseEnter, Nms6.MouseEnter, Nms7.MouseEnter, lblNmsChanDCC.MouseEnter
		Try
			RaiseEvent OnHelpDescriptionChange(m_NMSCheckBoxHelp)
		Catch
		End Try
	End Sub

	Private Sub Nms_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nms1.MouseLeave, Nms2.MouseLeave, Nms3.MouseLeave, Nms4.MouseLeave, Nms5.MouseLeave, Nms6.MouseLeave, Nms7.MouseLeave, lblNmsChanDCC.MouseLeave
		Try
			RaiseEvent OnHelpDescriptionChange("")
		Catch
		End Try
	End Sub

	Private Sub Ow_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ow1.MouseEnter, Ow2.MouseEnter, Ow2.MouseEnter, Ow3.MouseEnter, Ow4.MouseEnter, Ow5.MouseEnter, Ow6.MouseEnter, Ow7.MouseEnter, lblOw.MouseEnter
		Try
			RaiseEvent OnHelpDescriptionChange(m_OwCheckboxHelp)
		Catch
		End Try
	End Sub

	Private Sub Ow_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ow1.MouseLeave, Ow2.MouseLeave, Ow3.MouseLeave, Ow4.MouseLeave, Ow5.MouseLeave, Ow6.MouseLeave, Ow7.MouseLeave, lblOw.MouseLeave
		Try
			RaiseEvent OnHelpDescriptionChange("")
		Catch
		End Try
	End Sub

	''' <summary>
	''' Marks every key except Up and Down as handled, so the arrows can still move the selection.
	''' </summary>
	Private Sub NmsModeComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NmsModeComboBox.KeyDown
		Try
			If Not e.KeyCode.Equals(Keys.Up) And Not e.KeyCode.Equals(Keys.Down) Then e.Handled = True
		Catch
		End Try
	End Sub

	''' <summary>
	''' Every typed character is swallowed so no text can be entered into the combo box, then the
	''' event is passed to the base OnKeyPress so the control's own KeyPress subscribers still see
	''' it.
	''' </summary>
	Private Sub NmsModeComboBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NmsModeComboBox.KeyPress
		Try
			e.Handled = True
			MyBase.OnKeyPress(e)
		Catch
		End Try
	End Sub

#End Region

End Class
