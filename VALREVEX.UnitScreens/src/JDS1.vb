Imports valrevexObjects.valrevexUserControl
Imports Defs

Public Class JDS1
    Inherits UnitBaseControl

    Private ValidSlotsArray(7) As String
    Private SlotComboboxesArray(2) As valrevexComboBox
    Private VTSlotRadioButtons(2) As RadioButton
    Private m_VTSlotCheckedIndex As Integer = -1
    Private m_AssignedSlots(2) As Boolean

    Public Sub New()

        Dim _Counter As Integer


        InitializeComponent()

        ' Index 0 holds "-" and indices 1 to 7 hold "Slot #1" to "Slot #7", so each slot's number
        ' equals its array index.
        ValidSlotsArray(0) = "-"
        For _Counter = 1 To 7
            ValidSlotsArray(_Counter) = "Slot #" & _Counter
        Next

        ' Stored in S, R, Q order, the same order as the radio buttons filled for the third tab.
        SlotComboboxesArray(0) = SlotS
        SlotComboboxesArray(1) = SlotR
        SlotComboboxesArray(2) = SlotQ

        ' Creates one collection per tab page. The second argument of each AddDpControl call below
        ' is that tab's index.
        SetCollectionsNumber(MainTabControl.TabPages.Count)

        ' For each index 0 to 2, registers a "JvtSlotAssigned" alert with OnSlotAssignedAlert once
        ' in each of collections 0, 1 and 2, so nine alerts in all.
        For _Counter = 0 To 2
            AddDpControl(New valrevexAlert(1,
                           "JvtSlotAssigned", _Counter, AddressOf OnSlotAssignedAlert), 0)
            AddDpControl(New valrevexAlert(2,
                           "JvtSlotAssigned", _Counter, AddressOf OnSlotAssignedAlert), 1)
            AddDpControl(New valrevexAlert(6,
                           "JvtSlotAssigned", _Counter, AddressOf OnSlotAssignedAlert), 2)
        Next

        For _Counter = 0 To MainTabControl.TabPages.Count - 1

            Select Case _Counter

                Case 0

                    ' Registers only the controls nested inside each direct child of the tab page,
                    ' not the direct children themselves.
                    For Each C As Control In MainTabControl.TabPages(_Counter).Controls
                        For Each C1 As Control In C.Controls
                            AddDpControl(C1, _Counter)
                        Next

                    Next


                Case 1

                    For Each C As Control In MainTabControl.TabPages(_Counter).Controls
                        For Each C1 As Control In C.Controls
                            AddDpControl(C1, _Counter)
                        Next
                    Next

                Case 2

                    ' The third tab registers only the data table. Its radio buttons are kept in
                    ' VTSlotRadioButtons instead.
                    AddDpControl(jvtDataTable, _Counter)
                    VTSlotRadioButtons(0) = JvtS
                    VTSlotRadioButtons(1) = JvtR
                    VTSlotRadioButtons(2) = JvtQ

            End Select

        Next

        ' Attached last, after every collection is filled.
        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
    End Sub

End Class
