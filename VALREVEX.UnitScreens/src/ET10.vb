' Builds a seven-slot unit screen on top of UnitBaseControl: the constructor creates one control
' collection per tab page and registers each page's data point controls under that page's index.
' It also registers slot-assignment alerts and fills the index-based checkbox and radio button
' arrays.
Imports VALREVEX


Partial Public Class ET10
    Inherits UnitBaseControl

    ''' <summary>
    ''' VB bounds of 6 give seven elements, indices 0 to 6, one per slot.
    ''' </summary>
    Private m_AssignedSlots(6) As Boolean
    Private VTSlotRadioButtons(6) As RadioButton
    ''' <summary>
    ''' Starts at -1, outside the 0 to 6 slot range.
    ''' </summary>
    Private m_VTSlotCheckedIndex As Integer = -1
    Private SlotCheckboxesArray(6) As valrevexCheckBox

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Must follow InitializeComponent, since the pages only exist once it has run; each later
        ' tab index must stay below this count.
        SetCollectionsNumber(MainTabControl.TabPages.Count)
        For Line As Integer = 0 To 6
            ' Each slot alert is registered twice with the same handler: group 1 for tab 0 and
            ' 10 for tab 2, as ETHR registers them.
            AddDpControl(New valrevexAlert(1, "JvtSlotAssigned", Line, New valrevexObjects.ValueAlert(AddressOf Me.OnSlotAssignedAlert)), 0)
            AddDpControl(New valrevexAlert(10, "JvtSlotAssigned", Line, New valrevexObjects.ValueAlert(AddressOf Me.OnSlotAssignedAlert)), 2)
        Next
        ' For Each gives no position, so C counts pages; pages past index 2 register nothing.
        Dim C As Integer = 0
        For Each P As TabPage In MainTabControl.TabPages
            Select Case C
                Case 0
                    For Each Ctl As Control In P.Controls
                        ' Only controls nested one level inside a page's containers are
                        ' registered, not controls placed directly on the page.
                        For Each Cmd As Control In Ctl.Controls
                            AddDpControl(Cmd, C)
                        Next
                    Next

                    ' Slot number minus one is the index, so JvtSlot1 sits at 0.
                    SlotCheckboxesArray(0) = Me.JvtSlot1
                    SlotCheckboxesArray(1) = Me.JvtSlot2
                    SlotCheckboxesArray(2) = Me.JvtSlot3
                    SlotCheckboxesArray(3) = Me.JvtSlot4
                    SlotCheckboxesArray(4) = Me.JvtSlot5
                    SlotCheckboxesArray(5) = Me.JvtSlot6
                    SlotCheckboxesArray(6) = Me.JvtSlot7


                Case 1
                    For Each Ctl As Control In P.Controls
                        For Each Cmd As Control In Ctl.Controls
                            AddDpControl(Cmd, C)
                        Next
                    Next

                Case 2
                    ' On this page only the table is registered; the radio buttons are just
                    ' stored.
                    AddDpControl(Me.jvtDataTable, C)
                    VTSlotRadioButtons(0) = Me.Jvt1
                    VTSlotRadioButtons(1) = Me.Jvt2
                    VTSlotRadioButtons(2) = Me.Jvt3
                    VTSlotRadioButtons(3) = Me.Jvt4
                    VTSlotRadioButtons(4) = Me.Jvt5
                    VTSlotRadioButtons(5) = Me.Jvt6
                    VTSlotRadioButtons(6) = Me.Jvt7
            End Select
            C += 1

        Next

        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged

    End Sub

#End Region


End Class
