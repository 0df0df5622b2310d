' Builds the screen and wires each tab page's controls into the numbered collection matching that
' page's position, after creating one collection per tab page. Seven slot-assigned alerts, one per
' slot index 0 to 6, are registered on all four collections. The slot combo boxes and JVT radio
' buttons are then gathered into parallel seven-element arrays. The tab-change handler is attached
' only after all registration is done.
Partial Public Class pTie
    Inherits UnitBaseControl

    ''' <summary>
    ''' Seven elements, indices 0 to 6, one per slot.
    ''' </summary>
    Private SlotComboboxesArray(6) As VALREVEXControls.valrevexComboBox

    Public Sub New()

        InitializeComponent()

        ' Sized from the tab page count before any AddDpControl call, so the collection indices 0
        ' to 3 used below follow tab page order.
        SetCollectionsNumber(MainTabControl.TabPages.Count)

        Dim i As Integer
        For i = 0 To 6
            ' Collections 0 and 2 get alerts with first argument 1, and collections 1 and 3 get
            ' alerts with first argument 10.
            AddDpControl(New valrevexAlert(1, "JvtSlotAssigned", i, AddressOf OnSlotAssignedAlert), 0)
            AddDpControl(New valrevexAlert(1, "JvtSlotAssigned", i, AddressOf OnSlotAssignedAlert), 2)
            AddDpControl(New valrevexAlert(10, "JvtSlotAssigned", i, AddressOf OnSlotAssignedAlert), 1)
            AddDpControl(New valrevexAlert(10, "JvtSlotAssigned", i, AddressOf OnSlotAssignedAlert), 3)
        Next

        Dim tpCounter As Integer = 0
        For Each tp As TabPage In MainTabControl.TabPages
            ' tpCounter equals the page's index, so any page beyond index 3 registers nothing.
            Select Case tpCounter
                Case 0
                    ' Only grandchildren of the page are registered, so controls placed directly
                    ' on the page are skipped.
                    For Each cnt As Control In tp.Controls
                        For Each c As Control In cnt.Controls
                            AddDpControl(c, tpCounter)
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
                    For Each cnt As Control In tp.Controls
                        For Each c As Control In cnt.Controls
                            AddDpControl(c, tpCounter)
                        Next
                    Next

                Case 1
                    For Each cnt As Control In tp.Controls
                        For Each c As Control In cnt.Controls
                            AddDpControl(c, tpCounter)
                        Next
                    Next

                Case 3
                    ' On this page only the data table itself is registered, not its child
                    ' controls.
                    AddDpControl(jvtDataTable, tpCounter)

                    VTSlotRadioButtons(0) = Jvt1
                    VTSlotRadioButtons(1) = Jvt2
                    VTSlotRadioButtons(2) = Jvt3
                    VTSlotRadioButtons(3) = Jvt4
                    VTSlotRadioButtons(4) = Jvt5
                    VTSlotRadioButtons(5) = Jvt6
                    VTSlotRadioButtons(6) = Jvt7

            End Select
            tpCounter += 1
        Next

        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged

    End Sub


End Class
