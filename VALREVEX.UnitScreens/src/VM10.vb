Imports VALREVEX_VALREVEXDefs
Imports System.ComponentModel

Partial Public Class VM10
    Inherits UnitBaseControl

    Private Enum Mode
        Jif
    End Enum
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

    ''' <summary>
    ''' The designer leaves the tabs hidden; they show once a unit is set, with the selected tab
    ''' filled as if the user had just switched to it (as pTie does).
    ''' </summary>
    <CLSCompliant(False)>
    Protected Overrides Property Unit As Global.VALREVEX.Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(value As Global.VALREVEX.Service.Data.IUnit)
            Try
                MainTabControl.Visible = False
                ' As JIF: the table gets a VT group only when a slot button is checked on the Show VT
                ' tab (the designer's checked Jvt1L would leave it on group 0).
                jvtDataTable.valrevexGrpIndex = 0
                For Each rb As RadioButton In VTSlotRadioButtons
                    rb.Checked = False
                Next
                MyBase.Unit = value
                If value Is Nothing Then Exit Property
                MainTabControl_SelectedIndexChanged(Nothing, Nothing)
            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                MainTabControl.Visible = (value IsNot Nothing)
            End Try
        End Set
    End Property

#Region " Alerts "

    ''' <summary>
    ''' m_AssignedSlots follows every change; the Show VT tab is redrawn only while it is shown,
    ''' as ETHR does it.
    ''' </summary>
    Public Sub OnSlotAssignedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim NewValue As Boolean = CBool(Value)
            If m_AssignedSlots(Index) <> NewValue Then
                m_AssignedSlots(Index) = NewValue
                If MainTabControl.SelectedIndex = 2 Then RefreshJvtDataSlots()
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnSlotAssignedAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Index 0 is the left JIF port, 1 the right one. An unassigned port has its row greyed and
    ''' its VT slots out of the Show VT selection.
    ''' </summary>
    Public Sub OnJifPortAssignedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim NewValue As Boolean = CBool(Value)
            If m_AssignedPorts(Index) <> NewValue Then
                m_AssignedPorts(Index) = NewValue
                If MainTabControl.SelectedIndex = 2 Then RefreshJvtDataSlots()
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnJifPortAssignedAlert")
        End Try
    End Sub

    Public Sub OnRingAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        m_Ring(Index) = CStr(Value)
        ShowSource(Index)
    End Sub

    Public Sub OnNodeAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        m_Node(Index) = CStr(Value)
        ShowSource(Index)
    End Sub

    Public Sub OnPortAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        m_Port(Index) = CStr(Value)
        ShowSource(Index)
    End Sub

    Public Sub OnPortSourceAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        m_PortSource(Index) = CStr(Value)
        ShowSource(Index)
    End Sub

    ''' <summary>
    ''' The source of a JIF port is shown as "R# /N# /Port" (the lblSrc header), e.g. "2/3/L";
    ''' "-" while a part of it is not known yet.
    ''' </summary>
    Private Sub ShowSource(ByVal Index As Integer)
        Try
            Dim src As Label = SourceL
            If Index = 1 Then src = SourceR
            If m_Ring(Index) = "" OrElse m_Node(Index) = "" OrElse m_Port(Index) = "" Then
                src.Text = "-"
            Else
                src.Text = m_Ring(Index) & "/" & m_Node(Index) & "/" & m_Port(Index)
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".ShowSource")
        End Try
    End Sub

#End Region

#Region " Tabs "

    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim i As Integer = MainTabControl.SelectedIndex
            Cursor = Cursors.WaitCursor
            ' The page is hidden while its fields are updated and shown again once they are set.
            Dim TabSel As TabPage = MainTabControl.TabPages(i)
            TabSel.Visible = False
            SelectedCollectionIndex = i 'select proper preview for new tab
            Select Case i
                Case 0 'Main tab
                    Jifport_CheckedChanged(JifportL, Nothing)
                    Jifport_CheckedChanged(JifportR, Nothing)
                    For Each vp As valrevexCheckBox In New valrevexCheckBox() {Vport1, Vport2, Vport3, Vport4}
                        Vport_CheckedChanged(vp, Nothing)
                    Next
                Case 1 'JVT status tab
                    For Each slotBox As valrevexCheckBox In SlotCheckboxesArray
                        Slot_CheckedChanged(slotBox, Nothing)
                    Next
                Case 2 'Show VT tab
                    RefreshJvtDataSlots()
            End Select
            TabSel.Visible = True
            Cursor = Cursors.Default
        Catch ex As Exception
            TransferError(ex, "MainTab Changed")
        End Try
    End Sub

#End Region

#Region " Main tab "

    ''' <summary>
    ''' The row of one side's JIF port (0 = L, 1 = R), by the names of its fields.
    ''' </summary>
    Private Function JifportRow(ByVal Index As Integer) As Control()
        If Index = 0 Then
            Return New Control() {JifStatusL, JifBerL, JifCntL, JifVnaL, JifRcvTestL, JifXmtTestL, JifUsageInL, JifUsageOutL, LJifUsageIn, LJifUsageOut}
        End If
        Return New Control() {JifStatusR, JifBerR, JifCntR, JifVnaR, JifRcvTestR, JifXmtTestR, JifUsageInR, JifUsageOutR, RJifUsageIn, RJifUsageOut}
    End Function

    ''' <summary>
    ''' An unassigned JIF port shows its row greyed out, as a cleared slot box does in ETHR.
    ''' </summary>
    Private Sub Jifport_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles JifportL.CheckedChanged, JifportR.CheckedChanged
        Try
            Dim jp As valrevexCheckBox = CType(sender, valrevexCheckBox)
            Dim disable As Boolean = Not jp.Checked
            For Each dp As Object In JifportRow(jp.valrevexDpArrayIndex)
                dp.valrevexDisableText = disable
            Next
        Catch ex As Exception
            TransferError(ex, Name & ".Jifport_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' A port assignment changed by the user is remembered until it is configured or undone.
    ''' </summary>
    Private Sub Jifport_OnCbValueChanged(ByVal cb As valrevexCheckBox) _
        Handles JifportL.OnCbValueChanged, JifportR.OnCbValueChanged
        Try
            Dim dp As DatapointCustomControl = cb
            m_EditedPorts(cb.valrevexDpArrayIndex) = dp.IsEdited
        Catch ex As Exception
            TransferError(ex, Name & ".Jifport_OnCbValueChanged")
        End Try
    End Sub

    ''' <summary>
    ''' A Vport that is not assigned shows its row greyed out.
    ''' </summary>
    Private Sub Vport_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Vport1.CheckedChanged, Vport2.CheckedChanged, Vport3.CheckedChanged, Vport4.CheckedChanged
        Try
            Dim vp As valrevexCheckBox = CType(sender, valrevexCheckBox)
            Dim n As Integer = vp.valrevexDpArrayIndex + 1
            Dim disable As Boolean = Not vp.Checked
            For Each name As String In New String() {"vp" & n & "Vna", "vp" & n & "Status", "vp" & n & "Ber", "vp" & n & "Cnt", "vp" & n & "Type", "vp" & n & "UsageIn", "vp" & n & "UsageOut", "UsageInVp" & n, "UsageOutVp" & n}
                Dim found() As Control = Me.Controls.Find(name, True)
                If found.Length > 0 Then CallByName(found(0), "valrevexDisableText", CallType.Let, disable)
            Next
        Catch ex As Exception
            TransferError(ex, Name & ".Vport_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' As the paddleboard of Eth100: a Vport without a paddleboard (value tag 0) cannot be
    ''' assigned, so its assign box is disabled.
    ''' </summary>
    Private Sub VpPdlbrd_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles vp1Pdlbrd.TextChanged, vp2Pdlbrd.TextChanged, vp3Pdlbrd.TextChanged, vp4Pdlbrd.TextChanged
        Try
            Dim pdl As valrevexLabel = CType(sender, valrevexLabel)
            If Unit Is Nothing OrElse pdl.valrevexDisableText OrElse pdl.Text = "" OrElse pdl.Text = "-" Then Exit Sub
            Dim vp As Control = Me.Controls.Find("Vport" & pdl.Name.Substring(2, 1), True)(0)
            vp.Enabled = (pdl.ValueTag(pdl.Text) <> 0)
        Catch ex As Exception
            TransferError(ex, Name & ".VpPdlbrd_TextChanged")
        End Try
    End Sub

    Private Sub Source_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles SourceL.MouseEnter, SourceR.MouseEnter
        Try
            Dim Index As Integer = 0
            If sender Is SourceR Then Index = 1
            If m_Ring(Index) = "" OrElse m_Node(Index) = "" OrElse m_Port(Index) = "" Then
                lblHelp.Text = "Source of the JIF port: not known"
            Else
                lblHelp.Text = "Source of the JIF port: Ring " & m_Ring(Index) & ", Node " & m_Node(Index) & ", Port " & m_Port(Index)
                If m_PortSource(Index) <> "" Then lblHelp.Text &= " (" & m_PortSource(Index) & ")"
            End If
        Catch
        End Try
    End Sub

    Private Sub lblSrc_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSrc.MouseEnter
        Try
            lblHelp.Text = "Ring # / Node # / Port that the JIF port's VTs come from"
        Catch
        End Try
    End Sub

    Private Sub Help_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles SourceL.MouseLeave, SourceR.MouseLeave, lblSrc.MouseLeave, lblUsageMode.MouseLeave
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

#End Region

#Region " Usage Mode Menu - To show 'Linear' or 'Percent' Usage Values "

    ''' <summary>
    ''' Each usage value has a percent label and a Mb/s label; exactly one of the pair is visible
    ''' at a time, as with Eth100's usage mode buttons.
    ''' </summary>
    Private Sub ShowUsage(ByVal isPercentVisible As Boolean)
        Try
            If isPercentVisible Then
                Me.lblUsageMode.Text = "Usage (%)"
            Else
                Me.lblUsageMode.Text = "Usage (Mb/s)"
            End If
            For Each c As Control In New Control() {JifUsageInL, JifUsageInR, JifUsageOutL, JifUsageOutR, vp1UsageIn, vp2UsageIn, vp3UsageIn, vp4UsageIn, vp1UsageOut, vp2UsageOut, vp3UsageOut, vp4UsageOut}
                c.Visible = isPercentVisible
            Next
            For Each c As Control In New Control() {LJifUsageIn, RJifUsageIn, LJifUsageOut, RJifUsageOut, UsageInVp1, UsageInVp2, UsageInVp3, UsageInVp4, UsageOutVp1, UsageOutVp2, UsageOutVp3, UsageOutVp4}
                c.Visible = Not isPercentVisible
            Next
        Catch er As Exception
            TransferError(er, Me.Name & ".ShowUsage")
        End Try
    End Sub

    Private Sub cmUsageMbs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmUsageMbs.Click
        ShowUsage(False)
    End Sub

    Private Sub cmUsagePer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmUsagePer.Click
        ShowUsage(True)
    End Sub

    ''' <summary>
    ''' The menu marks the mode that is shown now.
    ''' </summary>
    Private Sub cmUsage_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmUsage.Popup
        Try
            Me.cmUsagePer.Checked = Me.JifUsageInL.Visible
            Me.cmUsageMbs.Checked = Not Me.JifUsageInL.Visible
        Catch
        End Try
    End Sub

    Private Sub lblUsageMode_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblUsageMode.MouseEnter
        Try
            ' The text names the mode the menu switches to.
            If Me.JifUsageInL.Visible Then
                lblHelp.Text = "Right-click to change Usage displays to Mb/s"
            Else
                lblHelp.Text = "Right-click to change Usage displays to %"
            End If
        Catch
        End Try
    End Sub

#End Region

#Region " JVT status tab "

    ''' <summary>
    ''' The field of VT slot n (1 to 7) on side "L" or "R" named prefix &amp; n &amp; side, e.g. JvtStatus3L.
    ''' </summary>
    Private Function JvtControl(ByVal prefix As String, ByVal n As Integer, ByVal side As String) As valrevexLabel
        Dim found() As Control = Me.Controls.Find(prefix & n & side, True)
        If found.Length = 0 Then Return Nothing
        Return TryCast(found(0), valrevexLabel)
    End Function

    ''' <summary>
    ''' Applies one slot checkbox (valrevexDpArrayIndex 0 to 6 = slots 1 to 7) to its rows on both
    ''' sides, as ETHR's JvtSlot_CheckedChanged does for its one side.
    ''' </summary>
    Private Sub Slot_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Slot1.CheckedChanged, Slot2.CheckedChanged, Slot3.CheckedChanged, Slot4.CheckedChanged, Slot5.CheckedChanged, Slot6.CheckedChanged, Slot7.CheckedChanged
        Try
            Dim slotBox As valrevexCheckBox = CType(sender, valrevexCheckBox)
            Dim disable As Boolean = Not slotBox.Checked
            Dim n As Integer = slotBox.valrevexDpArrayIndex + 1
            For Each side As String In New String() {"L", "R"}
                For Each name As String In New String() {"JvtVt", "JvtStatus", "JvtXmtByte", "JvtRcvByte"}
                    JvtControl(name, n, side).valrevexDisableText = disable
                Next
                Rcv_TextChanged(JvtControl("JvtRcvByte", n, side), Nothing)
                ' Status_TextChanged ignores a disabled status, so a cleared slot disables its BER
                ' and count fields here; a set one leaves them to Status_TextChanged.
                If disable Then
                    For Each name As String In New String() {"JvtLBer", "JvtLCnt", "JvtFBer", "JvtFCnt"}
                        JvtControl(name, n, side).valrevexDisableText = True
                    Next
                End If
                Status_TextChanged(JvtControl("JvtStatus", n, side), e)
            Next
        Catch ex As Exception
            TransferError(ex, Name & ".Slot_CheckedChanged")
        End Try
    End Sub

    Private Sub ReassignCommPathElement(ByVal cb As valrevexCheckBox) _
        Handles Slot1.OnCbValueChanged, Slot2.OnCbValueChanged, Slot3.OnCbValueChanged, Slot4.OnCbValueChanged, Slot5.OnCbValueChanged, Slot6.OnCbValueChanged, Slot7.OnCbValueChanged
        Try
            ClearPathElement(cb, Array.IndexOf(SlotCheckboxesArray, cb))
        Catch ex As Exception
            TransferError(ex, Name & ".ReassignCommPathElement")
        End Try
    End Sub

    ''' <summary>
    ''' Any text other than "-" is shown blue, and "-" gets the plain control colour. Empty or
    ''' disabled text keeps the current colour.
    ''' </summary>
    Private Sub Rcv_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles JvtRcvByte1L.TextChanged, JvtRcvByte2L.TextChanged, JvtRcvByte3L.TextChanged, JvtRcvByte4L.TextChanged, JvtRcvByte5L.TextChanged, JvtRcvByte6L.TextChanged, JvtRcvByte7L.TextChanged,
                JvtRcvByte1R.TextChanged, JvtRcvByte2R.TextChanged, JvtRcvByte3R.TextChanged, JvtRcvByte4R.TextChanged, JvtRcvByte5R.TextChanged, JvtRcvByte6R.TextChanged, JvtRcvByte7R.TextChanged
        Try
            Dim rcv As valrevexLabel = CType(sender, valrevexLabel)
            If Not rcv.valrevexDisableText AndAlso rcv.Text <> "" Then
                If rcv.Text <> "-" Then
                    rcv.BackColor = Color.LightSkyBlue
                Else
                    rcv.BackColor = SystemColors.Control
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".Rcv_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' As in ETHR: a status value tag of 1 to 3 disables the local and far BER and count fields of
    ''' that VT slot, 6 only the far ones; any other value enables all four.
    ''' </summary>
    Private Sub Status_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles JvtStatus1L.TextChanged, JvtStatus2L.TextChanged, JvtStatus3L.TextChanged, JvtStatus4L.TextChanged, JvtStatus5L.TextChanged, JvtStatus6L.TextChanged, JvtStatus7L.TextChanged,
                JvtStatus1R.TextChanged, JvtStatus2R.TextChanged, JvtStatus3R.TextChanged, JvtStatus4R.TextChanged, JvtStatus5R.TextChanged, JvtStatus6R.TextChanged, JvtStatus7R.TextChanged
        Try
            Dim sts As valrevexLabel = CType(sender, valrevexLabel)
            If Not sts.valrevexDisableText AndAlso sts.Text <> "" Then
                Dim v As Integer = sts.ValueTag(sts.Text)
                Dim disableBer As Boolean = (v > 0) And (v < 4)
                Dim disableFer As Boolean = (v = 6)
                Dim n As Integer = CInt(sts.Name.Substring("JvtStatus".Length, 1))
                Dim side As String = sts.Name.Substring(sts.Name.Length - 1)
                JvtControl("JvtLBer", n, side).valrevexDisableText = disableBer
                JvtControl("JvtLCnt", n, side).valrevexDisableText = disableBer
                JvtControl("JvtFBer", n, side).valrevexDisableText = disableBer Or disableFer
                JvtControl("JvtFCnt", n, side).valrevexDisableText = disableBer Or disableFer
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".Status_TextChanged")
        End Try
    End Sub

#End Region

#Region " Show VT tab "

    ''' <summary>
    ''' A VT slot button (0 to 6 the L port's slots 1 to 7, 7 to 13 the R port's) is enabled when
    ''' its slot and its JIF port are assigned. A checked button that became disabled passes the
    ''' selection to the first enabled one; with none, the table and legend hide.
    ''' </summary>
    Private Sub RefreshJvtDataSlots()
        Try
            Dim moveDown As Boolean = True
            For indexButton As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
                Dim vtSlotButton As RadioButton = VTSlotRadioButtons(indexButton)
                vtSlotButton.Enabled = m_AssignedSlots(indexButton Mod 7) AndAlso m_AssignedPorts(indexButton \ 7)
                If vtSlotButton.Checked Then
                    If vtSlotButton.Enabled Then
                        moveDown = False
                        m_VTSlotCheckedIndex = indexButton
                    Else
                        vtSlotButton.Checked = False
                        m_VTSlotCheckedIndex = -1
                    End If
                End If
            Next
            If moveDown Then
                m_VTSlotCheckedIndex = -1
                For indexButton As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
                    If VTSlotRadioButtons(indexButton).Enabled Then
                        VTSlotRadioButtons(indexButton).Checked = True
                        m_VTSlotCheckedIndex = indexButton
                        Exit For
                    End If
                Next
            End If
            Dim canShow As Boolean = m_VTSlotCheckedIndex >= 0
            Me.jvtDataTable.Visible = canShow
            Me.pnlLegend.Visible = canShow
            lblNoAssigned.Visible = Not canShow
        Catch ex As Exception
            TransferError(ex, Name & ".RefreshJvtDataSlots")
        End Try
    End Sub

    ''' <summary>
    ''' Each VT slot's data is in its own group: button index + 2 (Jvt1L group 2 ... Jvt7R group 15).
    ''' </summary>
    Private Sub RefreshJvtDataTable(ByVal rb As RadioButton, ByVal grpIndex As Integer)
        m_VTSlotCheckedIndex = -1
        If rb.Checked Then
            m_VTSlotCheckedIndex = grpIndex - 2
            ' force refresh
            If MainTabControl.SelectedIndex = 2 Then
                jvtDataTable.valrevexGrpIndex = grpIndex
                ResetCollection(2, True)
            End If
        End If
    End Sub

    Private Sub Jvt_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Jvt1L.CheckedChanged, Jvt2L.CheckedChanged, Jvt3L.CheckedChanged, Jvt4L.CheckedChanged, Jvt5L.CheckedChanged, Jvt6L.CheckedChanged, Jvt7L.CheckedChanged,
                Jvt1R.CheckedChanged, Jvt2R.CheckedChanged, Jvt3R.CheckedChanged, Jvt4R.CheckedChanged, Jvt5R.CheckedChanged, Jvt6R.CheckedChanged, Jvt7R.CheckedChanged
        Try
            Dim rb As RadioButton = CType(sender, RadioButton)
            RefreshJvtDataTable(rb, Array.IndexOf(VTSlotRadioButtons, rb) + 2)
        Catch ex As Exception
            TransferError(ex, Name & ".Jvt_CheckedChanged")
        End Try
    End Sub

#End Region


End Class
