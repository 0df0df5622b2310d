' Builds a tabbed unit screen that registers its controls with the base control page by page and
' hooks up the events those controls raise. The constructor first calls InitializeComponent, then
' sizes the base collections to the number of tab pages, then adds seven slot alerts and each
' page's controls under that page's index. While registering, it fills the seven-entry checkbox
' and radio-button arrays held in the fields below. Finally it attaches handlers for tab changes,
' the seven received-byte and status text boxes, and the label and checkbox mouse events.
Option Explicit On

Imports ValrevexControls
Imports valrevexObjects
Imports DEFS = VALREVEX.Defs
Imports valrevexObjects.NameCreator

Partial Public Class ETHR
    Inherits UnitBaseControl

#Region "Declarations : -------------------------------------------------------------"
    ''' <summary>
    ''' Values are the tab page indexes the constructor passes to AddDpControl: CONFIG is 0,
    ''' VT_DESCR is 1 and VT_DATA is 2. _UNDEFINED_ takes the next implicit value, 3, and is not
    ''' used here.
    ''' </summary>
    Private Enum DP_PAGE
        CONFIG = 0
        VT_DESCR
        VT_DATA

        _UNDEFINED_
    End Enum
#End Region
#Region "Methods: -------------------------------------------------------------------"
    ''' <summary>
    ''' The order of steps matters. InitializeComponent must run first, because SetCollectionsNumber
    ''' reads TabPages.Count. The collections must be sized before any AddDpControl call registers a
    ''' control under a page index.
    ''' </summary>
    Public Sub New()

        ' Cet appel est requis par le concepteur.
        Me.InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().
        ' ensure collection size
        SetCollectionsNumber(Me.MainTabControl.TabPages.Count)
        ' dp alert
        For i = 0 To 6
            ' Each pass adds one alert per slot index, from 0 to 6, to both the CONFIG page and
            ' the VT_DATA page. All fourteen alerts share the OnSlotAssignedAlert callback and
            ' differ only in the leading number and the index.
            Me.AddDpControl(New valrevexAlert(1, "JvtSlotAssigned", i, New ValueAlert(AddressOf Me.OnSlotAssignedAlert)), DP_PAGE.CONFIG)
            Me.AddDpControl(New valrevexAlert(10, "JvtSlotAssigned", i, New ValueAlert(AddressOf Me.OnSlotAssignedAlert)), DP_PAGE.VT_DATA)
        Next
        ' add controls to hashtable PageControts array[collection]
        Dim iTab As Int32 = 0
        ' iTab follows the order of TabPages, so a control's page index is its tab's position.
        ' Reordering the tabs in the designer would register controls under another page.
        For Each tab As TabPage In Me.MainTabControl.TabPages
            Select Case iTab
                Case 0
                    ' Only the grandchildren of the tab are registered, meaning the controls
                    ' inside each direct child container. A control placed straight on the tab
                    ' page, or nested one level deeper, is skipped.
                    For Each ctrl1 As Control In tab.Controls
                        For Each ctrl2 As Control In ctrl1.Controls
                            Me.AddDpControl(ctrl2, iTab)
                        Next
                    Next
                    ' The arrays are declared with upper bound 6, so they hold seven entries.
                    ' Index i holds JvtSlot(i+1), which lines up with the alert indexes 0 to 6
                    ' above.
                    SlotCheckboxesArray(0) = JvtSlot1
                    SlotCheckboxesArray(1) = JvtSlot2
                    SlotCheckboxesArray(2) = JvtSlot3
                    SlotCheckboxesArray(3) = JvtSlot4
                    SlotCheckboxesArray(4) = JvtSlot5
                    SlotCheckboxesArray(5) = JvtSlot6
                    SlotCheckboxesArray(6) = JvtSlot7
                Case 1
                    For Each ctrl1 As Control In tab.Controls
                        For Each ctrl2 As Control In ctrl1.Controls
                            Me.AddDpControl(ctrl2, iTab)
                        Next
                    Next

                ' On this page only the table itself is registered, not the controls inside it.
                ' Entry i of VTSlotRadioButtons is Jvt(i+1).
                Case 2
                    Me.AddDpControl(Me.jvtDataTable, iTab)
                    VTSlotRadioButtons(0) = Jvt1
                    VTSlotRadioButtons(1) = Jvt2
                    VTSlotRadioButtons(2) = Jvt3
                    VTSlotRadioButtons(3) = Jvt4
                    VTSlotRadioButtons(4) = Jvt5
                    VTSlotRadioButtons(5) = Jvt6
                    VTSlotRadioButtons(6) = Jvt7
            End Select
            ' The counter increases for every tab page. Pages past index 2 fall through the Select
            ' without being registered.
            iTab += 1
        Next
        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
        ' Joined from the second Sub New (ETHR.Repeat.New.vb, left out of the build).
        ' All seven channel rows share one handler for received bytes and one for status, so a
        ' change to either handler affects every row.
        AddHandler RcvByte7.TextChanged, AddressOf Rcv_TextChanged
        AddHandler Status7.TextChanged, AddressOf Status_TextChanged
        AddHandler RcvByte6.TextChanged, AddressOf Rcv_TextChanged
        AddHandler Status6.TextChanged, AddressOf Status_TextChanged
        AddHandler RcvByte5.TextChanged, AddressOf Rcv_TextChanged
        AddHandler Status5.TextChanged, AddressOf Status_TextChanged
        AddHandler RcvByte4.TextChanged, AddressOf Rcv_TextChanged
        AddHandler Status4.TextChanged, AddressOf Status_TextChanged
        AddHandler RcvByte3.TextChanged, AddressOf Rcv_TextChanged
        AddHandler Status3.TextChanged, AddressOf Status_TextChanged
        AddHandler RcvByte2.TextChanged, AddressOf Rcv_TextChanged
        AddHandler Status2.TextChanged, AddressOf Status_TextChanged
        AddHandler RcvByte1.TextChanged, AddressOf Rcv_TextChanged
        AddHandler Status1.TextChanged, AddressOf Status_TextChanged
        ' Relative gets enter, leave and CheckedChanged handlers, while each label below gets only
        ' an enter and leave pair.
        AddHandler Relative.MouseLeave, AddressOf Relative_MouseLeave
        AddHandler Relative.MouseEnter, AddressOf Relative_MouseEnter
        AddHandler Relative.CheckedChanged, AddressOf Relative_CheckedChanged
        AddHandler lbljtx.MouseLeave, AddressOf lbljtx_MouseLeave
        AddHandler lbljtx.MouseEnter, AddressOf lbljtx_MouseEnter
        AddHandler lbljrx.MouseLeave, AddressOf lbljrx_MouseLeave
        AddHandler lbljrx.MouseEnter, AddressOf lbljrx_MouseEnter
        AddHandler lbljrov.MouseLeave, AddressOf lbljrov_MouseLeave
        AddHandler lbljrov.MouseEnter, AddressOf lbljrov_MouseEnter
        AddHandler lbloplan.MouseLeave, AddressOf lbloplan_MouseLeave
        AddHandler lbloplan.MouseEnter, AddressOf lbloplan_MouseEnter
        AddHandler lblopov.MouseLeave, AddressOf lblopov_MouseLeave
        AddHandler lblopov.MouseEnter, AddressOf lblopov_MouseEnter
        AddHandler lbliplan.MouseLeave, AddressOf lbliplan_MouseLeave
        AddHandler lbliplan.MouseEnter, AddressOf lbliplan_MouseEnter
        AddHandler lblipov.MouseLeave, AddressOf lblipov_MouseLeave
        AddHandler lblipov.MouseEnter, AddressOf lblipov_MouseEnter
        AddHandler lblcrc8.MouseLeave, AddressOf lblcrc8_MouseLeave
        AddHandler lblcrc8.MouseEnter, AddressOf lblcrc8_MouseEnter
        AddHandler lblipbad.MouseLeave, AddressOf lblipbad_MouseLeave
        AddHandler lblipbad.MouseEnter, AddressOf lblipbad_MouseEnter
        AddHandler lbltxbypass.MouseLeave, AddressOf lbltxbypass_MouseLeave
        AddHandler lbltxbypass.MouseEnter, AddressOf lbltxbypass_MouseEnter
        AddHandler lbltxbypov.MouseLeave, AddressOf lbltxbypov_MouseLeave
        AddHandler lbltxbypov.MouseEnter, AddressOf lbltxbypov_MouseEnter
        AddHandler lblmacaddrov.MouseLeave, AddressOf lblmacaddrov_MouseLeave
        AddHandler lblmacaddrov.MouseEnter, AddressOf lblmacaddrov_MouseEnter
        AddHandler lblbj2l.MouseLeave, AddressOf lblbj2l_MouseLeave
        AddHandler lblbj2l.MouseEnter, AddressOf lblbj2l_MouseEnter
        AddHandler lblbl2j.MouseLeave, AddressOf lblbl2j_MouseLeave
        AddHandler lblbl2j.MouseEnter, AddressOf lblbl2j_MouseEnter
    End Sub
#End Region
#Region "Members : -------------------------------------------------------------------"
    ' Data page
    Private JifTxCount As Integer = 0
    Private JifRxCount As Integer = 0
    Private JifRxOverflow As Integer = 0
    Private Crc8EsCount As Integer = 0
    Private Out2LanCount As Integer = 0
    Private Out2LanOverflow As Integer = 0
    Private InFromLanCount As Integer = 0
    Private InFromLanOverflow As Integer = 0
    Private InFromLanBad As Integer = 0
    Private BypassTxCount As Integer = 0
    Private BypassTxOverflow As Integer = 0
    Private MacOverflow As Integer = 0
    Private Jif2LanCount As Integer = 0
    Private Lan2JifCount As Integer = 0
    ' VT data page
    Private m_AssignedSlots(6) As Boolean       ' slot status : tell if the current virtual slot is already assigned
    ''' <summary>
    ''' Filled only while the constructor processes tab index 2, so it stays empty if the control
    ''' has fewer tab pages.
    ''' </summary>
    Private VTSlotRadioButtons(6) As RadioButton
    ''' <summary>
    ''' The starting value of -1 lies outside the 0 to 6 range of the slot arrays, so it cannot be
    ''' read as a slot index.
    ''' </summary>
    Private m_VTSlotCheckedIndex As Int32 = -1
    ''' <summary>
    ''' Filled only while the constructor processes tab index 0. It follows the same index order as
    ''' m_AssignedSlots and VTSlotRadioButtons.
    ''' </summary>
    Private SlotCheckboxesArray(6) As valrevexCheckBox
#End Region
End Class
