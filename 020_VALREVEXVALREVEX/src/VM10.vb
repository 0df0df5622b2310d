Imports VALREVEX_VALREVEXDefs
Imports System.ComponentModel

Partial Public Class VM10
    Inherits UnitBaseControl

    Private CurrMode As Mode = Mode.Jif
    ''' <summary>
    ''' VB array bounds are upper indexes, so there are seven slots (0 to 6) and two ports or nodes
    ''' (0 to 1).
    ''' </summary>
    Private m_AssignedSlots(6) As Boolean
    Private m_AssignedPorts(1) As Boolean
    Private m_EditedPorts(1) As Boolean
    ''' <summary>
    ''' Indexes 0 to 6 hold the L buttons and 7 to 13 the R buttons, in slot order.
    ''' </summary>
    Private VTSlotRadioButtons(13) As RadioButton
    ''' <summary>
    ''' -1 means no VT slot button is checked.
    ''' </summary>
    Private m_VTSlotCheckedIndex As Integer = -1
    Private SlotCheckboxesArray(6) As valrevexCheckBox
    Private m_Ring(1) As String
    Private m_Node(1) As String
    Private m_Port(1) As String
    Private m_PortSource(1) As String

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        SetCollectionsNumber(MainTabControl.TabPages.Count)

        For N_Slot As Integer = 0 To 6
            ' Each slot alert is added to collection 0 and collection 2, with a different first
            ' argument.
            AddDpControl(New valrevexAlert(1, "SlotAssigned", N_Slot, AddressOf OnSlotAssignedAlert), 0)
            AddDpControl(New valrevexAlert(16, "SlotAssigned", N_Slot, AddressOf OnSlotAssignedAlert), 2)
        Next

        For N_Node As Integer = 0 To 1
            AddDpControl(New valrevexAlert(1, "Ring", N_Node, AddressOf OnRingAlert), 0)
            AddDpControl(New valrevexAlert(1, "Node", N_Node, AddressOf OnNodeAlert), 0)
            AddDpControl(New valrevexAlert(1, "JifPort", N_Node, AddressOf OnPortAlert), 0)
            AddDpControl(New valrevexAlert(1, "JifPortSource", N_Node, AddressOf OnPortSourceAlert), 0)
            ' The same port alert is added to collections 0 and 1.
            AddDpControl(New valrevexAlert(1, "PortJifAssigned", N_Node, AddressOf OnJifPortAssignedAlert), 0)
            AddDpControl(New valrevexAlert(1, "PortJifAssigned", N_Node, AddressOf OnJifPortAssignedAlert), 1)
        Next

        ' nTab follows tab page order, so reordering pages changes which collection each control
        ' joins.
        Dim nTab As Integer = 0
        For Each myTab As TabPage In MainTabControl.TabPages
            Select Case nTab
                Case 1
                    ' Only controls one level inside each container are registered, not controls
                    ' placed directly on the page.
                    For Each vmCtrl As Control In myTab.Controls
                        For Each IdcCtrl As Control In vmCtrl.Controls
                            AddDpControl(IdcCtrl, nTab)
                        Next
                    Next
                    SlotCheckboxesArray(0) = Slot1
                    SlotCheckboxesArray(1) = Slot2
                    SlotCheckboxesArray(2) = Slot3
                    SlotCheckboxesArray(3) = Slot4
                    SlotCheckboxesArray(4) = Slot5
                    SlotCheckboxesArray(5) = Slot6
                    SlotCheckboxesArray(6) = Slot7
                Case 0
                    For Each gbCtrl As Control In myTab.Controls
                        For Each IdcCtrl As Control In gbCtrl.Controls
                            AddDpControl(IdcCtrl, nTab)
                        Next
                    Next
                Case 2
                    AddDpControl(jvtDataTable, nTab)

                    VTSlotRadioButtons(0) = Jvt1L
                    VTSlotRadioButtons(1) = Jvt2L
                    VTSlotRadioButtons(2) = Jvt3L
                    VTSlotRadioButtons(3) = Jvt4L
                    VTSlotRadioButtons(4) = Jvt5L
                    VTSlotRadioButtons(5) = Jvt6L
                    VTSlotRadioButtons(6) = Jvt7L
                    VTSlotRadioButtons(7) = Jvt1R
                    VTSlotRadioButtons(8) = Jvt2R
                    VTSlotRadioButtons(9) = Jvt3R
                    VTSlotRadioButtons(10) = Jvt4R
                    VTSlotRadioButtons(11) = Jvt5R
                    VTSlotRadioButtons(12) = Jvt6R
                    VTSlotRadioButtons(13) = Jvt7R
            End Select
            nTab += 1
        Next

        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged

    End Sub

#End Region

End Class
