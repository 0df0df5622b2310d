' Builds a tabbed unit screen and registers its controls with the base control's data-point
' mechanism, grouped by tab index. The constructor builds the designer controls, sets the
' collection count to the tab count, adds slot-assignment alerts for seven channels, then walks
' the tabs to register controls and fill the slot combobox and radio button arrays. The tab-change
' handler is attached only after all registration is done.
Imports VALREVEXControls
Imports Defs

Partial Public Class pTie
    Inherits UnitBaseControl

    ''' <summary>
    ''' Upper bound 6 gives seven elements, indexes 0 to 6, matching the seven channel indexes used
    ''' by the alerts and slot controls.
    ''' </summary>
    Private m_AssignedSlots(6) As Boolean
    Private SlotComboboxesArray(6) As valrevexComboBox
    Private VTSlotRadioButtons(6) As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Starts at -1, outside the 0 to 6 range of VTSlotRadioButtons.
    ''' </summary>
    Private m_VTSlotCheckedIndex As Integer = -1

    Sub New()
        InitializeComponent()
        ' Must follow InitializeComponent, because it reads the tab count from the designer-built
        ' MainTabControl.
        SetCollectionsNumber(MainTabControl.TabPages.Count)

        'Configure Dp structure to listen for slot assigned alerts.
        For i = 0 To 6
            ' Each of the seven channel indexes gets an alert on all four tabs. Tabs 0 and 2 use
            ' group 1, and tabs 1 and 3 use group 10.
            AddDpControl(New valrevexAlert(1, "JvtSlotAssigned", i, AddressOf OnSlotAssignedAlert), 0)
            AddDpControl(New valrevexAlert(1, "JvtSlotAssigned", i, AddressOf OnSlotAssignedAlert), 2)
            AddDpControl(New valrevexAlert(10, "JvtSlotAssigned", i, AddressOf OnSlotAssignedAlert), 1)
            AddDpControl(New valrevexAlert(10, "JvtSlotAssigned", i, AddressOf OnSlotAssignedAlert), 3)
        Next

        ' For Each over TabPages gives no position, so index counts tabs by hand and rises once
        ' per tab, starting at 0.
        Dim index As Integer = 0
        For Each tab As TabPage In MainTabControl.TabPages
            Select Case index
                Case 0
                    ' Only controls nested one level inside each container on the tab are
                    ' registered; controls placed directly on the tab page are not.
                    For Each control As Control In tab.Controls
                        For Each child As Control In control.Controls
                            AddDpControl(child, index)
                        Next
                    Next

                    SlotComboboxesArray(0) = Slot1
                    SlotComboboxesArray(1) = Slot2
                    SlotComboboxesArray(2) = Slot3
                    SlotComboboxesArray(3) = Slot4
                    SlotComboboxesArray(4) = Slot5
                    SlotComboboxesArray(5) = Slot6
                    SlotComboboxesArray(6) = Slot7
                Case 2
                    For Each control As Control In tab.Controls
                        For Each child As Control In control.Controls
                            AddDpControl(child, index)
                        Next
                    Next
                Case 1
                    For Each control As Control In tab.Controls
                        For Each child As Control In control.Controls
                            AddDpControl(child, index)
                        Next
                    Next
                Case 3
                    ' Tab 3 registers the table itself instead of walking child controls.
                    AddDpControl(jvtDataTable, index)
                    VTSlotRadioButtons(0) = Jvt1
                    VTSlotRadioButtons(1) = Jvt2
                    VTSlotRadioButtons(2) = Jvt3
                    VTSlotRadioButtons(3) = Jvt4
                    VTSlotRadioButtons(4) = Jvt5
                    VTSlotRadioButtons(5) = Jvt6
                    VTSlotRadioButtons(6) = Jvt7
            End Select
            index += 1
        Next

        AddHandler Me.MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
    End Sub
End Class
