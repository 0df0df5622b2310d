' T1E1 had no Sub New (nothing called its InitializeComponent or registered its
' datapoint controls), no Unit override and no handlers for its port rows. They are written here
' the way the sibling screens JIFTIE, E1 and JIF do them. T1E1.vb and T1E1.LineCodeDropDown.vb stay out of the
' build (see readme-screens-15.md).
Partial Public Class T1E1
    Inherits UnitBaseControl

    ''' <summary>
    ''' Seven ports, index 0 = port 1 ... 6 = port 7, matching the alert index.
    ''' </summary>
    Private m_AssignedSlots(6) As Boolean
    Private SlotComboboxesArray(6) As valrevexComboBox
    Private VTSlotRadioButtons(6) As RadioButton
    ''' <summary>
    ''' -1 means no VT/TU radio button is checked.
    ''' </summary>
    Private m_VTSlotCheckedIndex As Integer = -1
    ''' <summary>
    ''' The full slot list of each port combo, kept at its first drop-down.
    ''' </summary>
    Private m_SlotLists As New Dictionary(Of valrevexComboBox, List(Of Object))
    ''' <summary>
    ''' The full line-code list of each LineCode combo (the datapoint's allowed values), kept at
    ''' its first drop-down.
    ''' </summary>
    Private m_LineCodeLists As New Dictionary(Of valrevexComboBox, List(Of Object))

    Public Sub New()
        InitializeComponent()

        ' One collection per tab: 0 = Main, 1 = T1/E1, 2 = Show VT/TU.
        SetCollectionsNumber(MainTabControl.TabPages.Count)
        For i As Integer = 0 To 6
            AddDpControl(New valrevexAlert(1, "JvtSlotAssigned", i, AddressOf OnSlotAssignedAlert), 0)
            AddDpControl(New valrevexAlert(1, "JvtSlotAssigned", i, AddressOf OnSlotAssignedAlert), 2)
        Next

        SlotComboboxesArray = New valrevexComboBox() {PortSlot1, PortSlot2, PortSlot3, PortSlot4, PortSlot5, PortSlot6, PortSlot7}
        VTSlotRadioButtons = New RadioButton() {rbSlot1, rbSlot2, rbSlot3, rbSlot4, rbSlot5, rbSlot6, rbSlot7}

        Dim tabIndex As Integer = 0
        For Each tab As TabPage In MainTabControl.TabPages
            If tabIndex < 2 Then
                ' Controls one level inside each group box of the tab.
                For Each groupbox As Control In tab.Controls
                    For Each ctl As Control In groupbox.Controls
                        AddDpControl(ctl, tabIndex)
                    Next
                Next
            Else
                AddDpControl(jvtDataTableT1, tabIndex)
                AddDpControl(jvtDataTableE1, tabIndex)
            End If
            tabIndex += 1
        Next

        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
    End Sub

    <CLSCompliant(False)>
    Protected Overrides Property Unit As Global.VALREVEX.Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(value As Global.VALREVEX.Service.Data.IUnit)
            Try
                MainTabControl.Visible = False
                lblUnitName.Text = "Unit loading..."
                Array.Clear(m_AssignedSlots, 0, m_AssignedSlots.Length)
                m_SlotLists.Clear()
                m_LineCodeLists.Clear()
                jvtDataTableT1.valrevexGrpIndex = 0
                jvtDataTableE1.valrevexGrpIndex = 0
                For Each rb As RadioButton In VTSlotRadioButtons
                    rb.Checked = False
                Next
                MyBase.Unit = value
                If value Is Nothing Then Exit Property
                ' Fills the selected tab for the new unit as if the user had just switched to it.
                MainTabControl_SelectedIndexChanged(Nothing, Nothing)
            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                MainTabControl.Visible = (value IsNot Nothing)
            End Try
        End Set
    End Property

    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim iIndex As Integer = MainTabControl.SelectedIndex
            Dim CurrentTab As TabPage = MainTabControl.TabPages(iIndex)
            Me.Cursor = Cursors.WaitCursor
            CurrentTab.Visible = False
            Me.SelectedCollectionIndex = iIndex
            Select Case iIndex
                Case 0
                    UnitMode_TextChanged(UnitMode, Nothing)
                    For Each cb As valrevexComboBox In SlotComboboxesArray
                        PortSlot_TextChanged(cb, Nothing)
                    Next
                Case 1
                    For n As Integer = 1 To 7
                        Prbs_TextChanged(FindPortControl("PrbsGenerator", n), Nothing)
                    Next
                Case 2
                    UnitMode_TextChanged(UnitMode, Nothing)
                    RefreshJvtDataSlots()
            End Select
            CurrentTab.Visible = True
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            TransferError(ex, "MainTab Changed")
        End Try
    End Sub

    Public Sub OnSlotAssignedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim bValue As Boolean = CBool(Value)
            ' An unchanged value does nothing; a change refreshes the data tab at once when it
            ' is shown, otherwise when it is selected.
            If m_AssignedSlots(Index) = bValue Then Exit Sub
            m_AssignedSlots(Index) = bValue
            If MainTabControl.SelectedIndex = 2 Then RefreshJvtDataSlots()
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnSlotAssignedAlert")
        End Try
    End Sub

    ''' <summary>
    ''' The port control named prefix &amp; n (n = 1 to 7), e.g. PrbsCount3.
    ''' </summary>
    Private Function FindPortControl(ByVal prefix As String, ByVal n As Integer) As Control
        Dim found() As Control = Me.Controls.Find(prefix & n, True)
        If found.Length = 0 Then Return Nothing
        Return found(0)
    End Function

    ''' <summary>
    ''' The unit mode (T1 or E1) picks the data table: VT superframe for T1, TU-12 multiframe for
    ''' E1.
    ''' </summary>
    Private Sub UnitMode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnitMode.TextChanged
        Try
            If UnitMode.Text = "" Then Exit Sub
            Dim isE1 As Boolean = UnitMode.Text.ToUpper.Contains("E1")
            jvtDataTableE1.Visible = isE1 AndAlso m_VTSlotCheckedIndex >= 0
            jvtDataTableT1.Visible = (Not isE1) AndAlso m_VTSlotCheckedIndex >= 0
        Catch ex As Exception
            TransferError(ex, Me.Name & ".UnitMode_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' As JIFTIE's SlotX_Changed: a port without a slot ("-") has its whole row disabled; with a
    ''' slot, Status_TextChanged decides the BER and count fields.
    ''' </summary>
    Private Sub PortSlot_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles PortSlot1.TextChanged, PortSlot2.TextChanged, PortSlot3.TextChanged, PortSlot4.TextChanged, PortSlot5.TextChanged, PortSlot6.TextChanged, PortSlot7.TextChanged
        Try
            Dim cb As valrevexComboBox = TryCast(sender, valrevexComboBox)
            If cb Is Nothing OrElse cb.Text = "" Then Exit Sub
            Dim n As Integer = Array.IndexOf(SlotComboboxesArray, cb) + 1
            If n < 1 Then Exit Sub
            Dim edable As Boolean = (cb.Text = "-")
            For Each name As String In New String() {"Status", "Output", "VtTu", "Xmt", "Rcv", "Thresh", "Priority", "Force", "Soy"}
                Dim ctl As Control = FindPortControl(name, n)
                If ctl IsNot Nothing Then CallByName(ctl, "valrevexDisableText", CallType.Let, edable)
            Next
            If edable Then
                For Each name As String In New String() {"LocBer", "LocCnt", "FarBer", "FarCnt"}
                    CType(FindPortControl(name, n), valrevexLabel).valrevexDisableText = True
                Next
            End If
            Status_TextChanged(FindPortControl("Status", n), Nothing)
            Rcv_TextChanged(FindPortControl("Rcv", n), Nothing)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".PortSlot_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' As JIFTIE's SlotX_DropDown: the list offers "-", the port's own slot and the slots no
    ''' other port holds.
    ''' </summary>
    Private Sub PortSlot_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles PortSlot1.DropDown, PortSlot2.DropDown, PortSlot3.DropDown, PortSlot4.DropDown, PortSlot5.DropDown, PortSlot6.DropDown, PortSlot7.DropDown
        Try
            Dim cb As valrevexComboBox = TryCast(sender, valrevexComboBox)
            If cb Is Nothing OrElse cb.Text = "" Then Exit Sub
            If Not m_SlotLists.ContainsKey(cb) Then
                m_SlotLists(cb) = cb.Items.Cast(Of Object)().ToList()
            End If
            Dim held As New List(Of String)
            For Each other As valrevexComboBox In SlotComboboxesArray
                If other IsNot cb AndAlso other.Text <> "-" Then held.Add(other.Text)
            Next
            cb.Items.Clear()
            For Each item As Object In m_SlotLists(cb)
                Dim s As String = CStr(item)
                If s = "-" OrElse s = cb.Text OrElse Not held.Contains(s) Then cb.Items.Add(item)
            Next
        Catch ex As Exception
            TransferError(ex, Me.Name & ".PortSlot_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' As T1E1.LineCodeDropDown.vb's LineCode_DropDown (left out of the build: it asks the host's product
    ''' description), the line-code choices are rebuilt on every drop-down from what the unit is:
    ''' of the datapoint's allowed values, one that names a mode (T1 or E1, as UnitMode_TextChanged
    ''' reads it) is offered only while the unit is in that mode; the others always are, and the
    ''' port keeps its own value as the slot drop-downs do.
    ''' </summary>
    Private Sub LineCode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles LineCode1.DropDown, LineCode2.DropDown, LineCode3.DropDown, LineCode4.DropDown, LineCode5.DropDown, LineCode6.DropDown, LineCode7.DropDown
        Try
            Dim cb As valrevexComboBox = TryCast(sender, valrevexComboBox)
            If cb Is Nothing OrElse cb.Text = "" OrElse UnitMode.Text = "" Then Exit Sub
            If Not m_LineCodeLists.ContainsKey(cb) Then
                m_LineCodeLists(cb) = cb.Items.Cast(Of Object)().ToList()
            End If
            Dim otherMode As String = If(UnitMode.Text.ToUpper.Contains("E1"), "T1", "E1")
            cb.Items.Clear()
            For Each item As Object In m_LineCodeLists(cb)
                Dim s As String = CStr(item)
                If s = cb.Text OrElse Not s.ToUpper.Contains(otherMode) Then cb.Items.Add(item)
            Next
        Catch ex As Exception
            TransferError(ex, Me.Name & ".LineCode_DropDown")
        End Try
    End Sub

    Private Sub ReassignCommPathElement(ByVal cb As valrevexComboBox) _
        Handles PortSlot1.OnCbValueChanged, PortSlot2.OnCbValueChanged, PortSlot3.OnCbValueChanged, PortSlot4.OnCbValueChanged, PortSlot5.OnCbValueChanged, PortSlot6.OnCbValueChanged, PortSlot7.OnCbValueChanged
        Try
            ClearPathElement(cb, Array.IndexOf(SlotComboboxesArray, cb))
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ReassignCommPathElement")
        End Try
    End Sub

    ''' <summary>
    ''' A status below 4 disables the local BER and count of the port; exactly 8 the far-end pair.
    ''' </summary>
    Private Sub Status_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Status1.TextChanged, Status2.TextChanged, Status3.TextChanged, Status4.TextChanged, Status5.TextChanged, Status6.TextChanged, Status7.TextChanged
        Try
            Dim lbl As valrevexLabel = TryCast(sender, valrevexLabel)
            If lbl Is Nothing OrElse lbl.valrevexDisableText OrElse lbl.Text = "" Then Exit Sub
            Dim n As Integer = CInt(lbl.Name.Substring("Status".Length))
            Dim status As Integer = lbl.ValueTag(lbl.Text)
            Dim edable As Boolean = status < 4
            CType(FindPortControl("LocBer", n), valrevexLabel).valrevexDisableText = edable
            CType(FindPortControl("LocCnt", n), valrevexLabel).valrevexDisableText = edable
            edable = status = 8
            CType(FindPortControl("FarBer", n), valrevexLabel).valrevexDisableText = edable
            CType(FindPortControl("FarCnt", n), valrevexLabel).valrevexDisableText = edable
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Status_TextChanged")
        End Try
    End Sub

    Private Sub Rcv_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Rcv1.TextChanged, Rcv2.TextChanged, Rcv3.TextChanged, Rcv4.TextChanged, Rcv5.TextChanged, Rcv6.TextChanged, Rcv7.TextChanged
        Try
            Dim rcvLabel As valrevexLabel = DirectCast(sender, valrevexLabel)
            If rcvLabel.valrevexDisableText OrElse (rcvLabel.Text = "") Then Exit Sub
            If rcvLabel.Text <> "-" Then
                rcvLabel.BackColor = Color.LightSkyBlue
            Else
                rcvLabel.BackColor = SystemColors.Control
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Rcv_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' The PRBS count and status of a port are shown only while its generator or analyzer runs
    ''' (neither is "Off" nor "-").
    ''' </summary>
    Private Sub Prbs_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles PrbsGenerator1.TextChanged, PrbsGenerator2.TextChanged, PrbsGenerator3.TextChanged, PrbsGenerator4.TextChanged, PrbsGenerator5.TextChanged, PrbsGenerator6.TextChanged, PrbsGenerator7.TextChanged,
                PrbsAnalyzer1.TextChanged, PrbsAnalyzer2.TextChanged, PrbsAnalyzer3.TextChanged, PrbsAnalyzer4.TextChanged, PrbsAnalyzer5.TextChanged, PrbsAnalyzer6.TextChanged, PrbsAnalyzer7.TextChanged
        Try
            Dim cb As valrevexComboBox = TryCast(sender, valrevexComboBox)
            If cb Is Nothing OrElse cb.Text = "" Then Exit Sub
            Dim n As Integer = CInt(cb.Name.Substring(cb.Name.Length - 1))
            Dim gen As String = FindPortControl("PrbsGenerator", n).Text
            Dim anl As String = FindPortControl("PrbsAnalyzer", n).Text
            Dim off As Boolean = (gen = "Off" OrElse gen = "-") AndAlso (anl = "Off" OrElse anl = "-")
            CType(FindPortControl("PrbsCount", n), valrevexLabel).valrevexDisableText = off
            CType(FindPortControl("PrbsStatus", n), valrevexLabel).valrevexDisableText = off
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Prbs_TextChanged")
        End Try
    End Sub

    Private Sub PrbsGenerator_OnCbValueChanged(ByVal cb As valrevexComboBox) _
        Handles PrbsGenerator1.OnCbValueChanged, PrbsGenerator2.OnCbValueChanged, PrbsGenerator3.OnCbValueChanged, PrbsGenerator4.OnCbValueChanged, PrbsGenerator5.OnCbValueChanged, PrbsGenerator6.OnCbValueChanged, PrbsGenerator7.OnCbValueChanged
        Prbs_TextChanged(cb, Nothing)
    End Sub

    ''' <summary>
    ''' As JIF and DS1Q: a port is selectable when it is assigned and its path element is &amp;HFF
    ''' or 1 to 28; at most one is checked, and the notice replaces the table when none is.
    ''' </summary>
    Private Sub RefreshJvtDataSlots()
        Try
            Dim doCheck As Boolean = True
            For k As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
                Dim rb As RadioButton = VTSlotRadioButtons(k)
                Dim value As Byte = Me(k)
                rb.Enabled = m_AssignedSlots(k) AndAlso (value = &HFF OrElse value > 0 AndAlso value < 29)
                If rb.Checked Then
                    If rb.Enabled Then
                        doCheck = False
                        m_VTSlotCheckedIndex = k
                    Else
                        rb.Checked = False
                        m_VTSlotCheckedIndex = -1
                    End If
                End If
            Next
            If doCheck Then
                m_VTSlotCheckedIndex = -1
                For k As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
                    If VTSlotRadioButtons(k).Enabled Then
                        VTSlotRadioButtons(k).Checked = True
                        m_VTSlotCheckedIndex = k
                        Exit For
                    End If
                Next
            End If
            Dim checkedSlotsExists As Boolean = m_VTSlotCheckedIndex >= 0
            pnlLegend.Visible = checkedSlotsExists
            lblNoAssigned.Visible = Not checkedSlotsExists
            UnitMode_TextChanged(UnitMode, Nothing)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".RefreshJvtDataSlots")
        End Try
    End Sub

    ''' <summary>
    ''' Port n (1 to 7) reads its VT/TU data from group n + 2, as the JIF screens number them.
    ''' </summary>
    Private Sub rbSlot_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles rbSlot1.CheckedChanged, rbSlot2.CheckedChanged, rbSlot3.CheckedChanged, rbSlot4.CheckedChanged, rbSlot5.CheckedChanged, rbSlot6.CheckedChanged, rbSlot7.CheckedChanged
        Try
            Dim rb As RadioButton = DirectCast(sender, RadioButton)
            m_VTSlotCheckedIndex = -1
            If Not rb.Checked Then Exit Sub
            m_VTSlotCheckedIndex = Array.IndexOf(VTSlotRadioButtons, rb)
            If MainTabControl.SelectedIndex = 2 Then
                jvtDataTableT1.valrevexGrpIndex = m_VTSlotCheckedIndex + 3
                jvtDataTableE1.valrevexGrpIndex = m_VTSlotCheckedIndex + 3
                ResetCollection(2, True)
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".rbSlot_CheckedChanged")
        End Try
    End Sub

End Class
