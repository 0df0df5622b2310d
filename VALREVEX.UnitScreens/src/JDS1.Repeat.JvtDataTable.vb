' Records which slot radio button is checked, as its group index minus three, and resets the
' table's collection when tab index 2 is showing.
Partial Public Class JDS1
	Inherits UnitBaseControl


	Private Sub RefreshJvtDataTable(ByVal rb As RadioButton, ByVal grpIndex As Integer)

		' Reset first so an unchecked button leaves the index at -1.
		m_VTSlotCheckedIndex = -1
		If rb.Checked Then

			'打开接收数据到datatable

			m_VTSlotCheckedIndex = grpIndex - 3

			If (MainTabControl.SelectedIndex = 2) Then
				jvtDataTable.valrevexGrpIndex = grpIndex
				ResetCollection(2, True)
			End If
		End If

	End Sub

End Class
