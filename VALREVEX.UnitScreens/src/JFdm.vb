Partial Public Class JFdm
    Inherits UnitBaseControl

#Region "-- Local Variable --"
    Private Enum Mode
        VT
        SOY
        FORCE
        TU
    End Enum
    Private CurrMode As Mode = Mode.VT
#End Region


    ' Array storing the slot assigned status for the Data Watch
    Private m_AssignedSlots As Boolean() = New Boolean(6) {}

    ' Radiobuttons used to display the current slot
    Private VTSlotRadioButtons As RadioButton() = New RadioButton(6) {}
    ''' <summary>
    ''' -1 means no slot radio button is checked.
    ''' </summary>
    Private m_VTSlotCheckedIndex As Integer = -1
    Private SlotCheckboxesArray As valrevexCheckBox() = New valrevexCheckBox(6) {}

#Region " -- methods --"

    Public Sub New()
        Dim TabIx As Int32
        ' This call is required by the designer.
        InitializeComponent()
        ' One monitoring collection per tab page. This must run before AddDpControl, whose second
        ' argument is the tab index and must stay below this count.
        SetCollectionsNumber(MainTabControl.TabPages.Count)

        ' Seven slots, 0 to 6, matching the seven-element arrays above.
        For Slot_Number As Integer = 0 To 6
            Me.AddDpControl(New valrevexAlert(1, "JvtSlotAssigned", Slot_Number, New ValueAlert(AddressOf Me.OnSlotAssignedAlert)), 0)
            Me.AddDpControl(New valrevexAlert(1, "JvtSlotAssigned", Slot_Number, New ValueAlert(AddressOf Me.OnSlotAssignedAlert)), 2)
            ' For Round Robin
            Me.AddDpControl(New valrevexAlert(10, "JvtSlotAssigned", Slot_Number, New ValueAlert(AddressOf Me.OnSlotAssignedAlert)), 3)
        Next

        ' Add the controls
        TabIx = 0
        ' TabIx follows tab order, so reordering the tab pages changes which collection each tab's
        ' controls go to, and which tab gets the special case.
        For Each TabPg As TabPage In MainTabControl.TabPages
            Select Case TabIx
                Case 3
                    Me.AddDpControl(Me.jvtDataTable, TabIx)

                    ' Setup the array of radiobuttons used for display the current slot
                    ' This makes fast finding the one to check
                    VTSlotRadioButtons(0) = Jvt1
                    ' The array index is the slot number minus one, e.g. index 2 holds Jvt3.
                    VTSlotRadioButtons(1) = Jvt2
                    VTSlotRadioButtons(2) = Jvt3
                    VTSlotRadioButtons(3) = Jvt4
                    VTSlotRadioButtons(4) = Jvt5
                    VTSlotRadioButtons(5) = Jvt6
                    VTSlotRadioButtons(6) = Jvt7

                Case Else
                    ' Get controls from the tab
                    For Each tabGrp As Control In TabPg.Controls
                        ' Get the groupboxes
                        For Each ctrl As Control In tabGrp.Controls
                            ' Only children of a tab's own child controls (its group boxes) are
                            ' registered. Anything placed directly on a tab page, or nested
                            ' deeper, is never monitored.
                            Me.AddDpControl(ctrl, TabIx)
                        Next
                    Next
            End Select
            TabIx += 1
        Next

        ' add in special handler for tab changes
        AddHandler MainTabControl.SelectedIndexChanged, AddressOf Me.MainTabControl_SelectedIndexChanged

        AddHandler RcvByte7.TextChanged, AddressOf Me.RcvTestByte_TextChanged
        AddHandler RcvByte6.TextChanged, AddressOf Me.RcvTestByte_TextChanged
        AddHandler RcvByte5.TextChanged, AddressOf Me.RcvTestByte_TextChanged
        AddHandler RcvByte4.TextChanged, AddressOf Me.RcvTestByte_TextChanged
        AddHandler RcvByte3.TextChanged, AddressOf Me.RcvTestByte_TextChanged
        AddHandler RcvByte2.TextChanged, AddressOf Me.RcvTestByte_TextChanged
        AddHandler RcvByte1.TextChanged, AddressOf Me.RcvTestByte_TextChanged

    End Sub

#End Region


End Class
