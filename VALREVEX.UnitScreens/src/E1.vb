Imports VALREVEX
Partial Public Class E1
    Inherits UnitBaseControl

    ''' <summary>
    ''' Four entries, indexed 0 to 3 in S, R, Q, P order, matching the alert index i.
    ''' </summary>
    Private m_AssignedSlots(3) As Boolean
    Private m_AssignedSlotsVal(3) As Integer
    Private ValidSlotsArray(7) As String
    Private SlotComboboxesArray(3) As valrevexControls.valrevexComboBox
    Private VTSlotRadioButtons(3) As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' -1 means no slot radio button is checked.
    ''' </summary>
    Private m_VTSlotCheckedIndex As Integer = -1

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()


        ' Entry 0 means no slot; entries 1 to 7 read "Slot #1" to "Slot #7".
        ValidSlotsArray(0) = "-"
        For i As Integer = 1 To 7
            ValidSlotsArray(i) = "Slot #" & i
        Next

        ' Must run before any AddDpControl call, because collection indexes 0 to 2 below refer to
        ' these tab collections.
        SetCollectionsNumber(MainTabControl.TabPages.Count)

        For i As Integer = 0 To 3
            ' Each slot index 0 to 3 registers the same alert once per tab collection, so every
            ' listed tab gets its own update.
            AddDpControl(New valrevexAlert(1, "JvtSlotAssigned", i, AddressOf OnSlotAssignedAlert), 0) 'This code only for enable/disable visibility of Jvt in Unit status tab
            AddDpControl(New valrevexAlert(1, "JvtSlotAssigned", i, AddressOf OnSlotAssignedAlert), 1) 'This code only for enable/disable visibility of Jvt in DS1 status tab
            AddDpControl(New valrevexAlert(6, "JvtSlotAssigned", i, AddressOf OnSlotAssignedAlert), 2) 'This code only for Jvt insert/omit label in Data tab

            AddDpControl(New valrevexAlert(1, "JvtSlotValue", i, AddressOf OnSlotAssignedValueAlert), 0) 'This code only for call Jvt Data update
            AddDpControl(New valrevexAlert(6, "JvtSlotValue", i, AddressOf OnSlotAssignedValueAlert), 2) 'This code only for call Jvt Data update
        Next

        Dim TabCount As Integer = 0
        ' TabCount follows tab order, so the Case branches assume tab 0 is slot status, tab 1 is
        ' line status and tab 2 is slot data; reordering tabs breaks registration.
        For Each Tab As TabPage In MainTabControl.TabPages
            Select Case TabCount
                Case 0

                    For Each TabPanel As Control In Tab.Controls
                        For Each MyControl As Control In TabPanel.Controls
                            AddDpControl(MyControl, TabCount)
                        Next
                    Next
                    SlotComboboxesArray(0) = SlotS
                    SlotComboboxesArray(1) = SlotR
                    SlotComboboxesArray(2) = SlotQ
                    SlotComboboxesArray(3) = SlotP

                Case 1

                    For Each TabPanel As Control In Tab.Controls
                        For Each MyControl As Control In TabPanel.Controls
                            AddDpControl(MyControl, TabCount)
                        Next
                    Next

                Case 2

                    AddDpControl(JvtDataTable, TabCount)
                    '         Added 08/06/2008
                    VTSlotRadioButtons(0) = JvtS
                    VTSlotRadioButtons(1) = JvtR
                    VTSlotRadioButtons(2) = JvtQ
                    VTSlotRadioButtons(3) = JvtP

            End Select
            TabCount += 1
        Next

        'Added 08/06/2008
        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged

        AddHandler SlotS.TextChanged, AddressOf SlotS_Changed
        AddHandler SlotR.TextChanged, AddressOf SlotR_Changed
        AddHandler SlotQ.TextChanged, AddressOf SlotQ_Changed
        AddHandler SlotP.TextChanged, AddressOf SlotP_Changed

    End Sub

End Class
