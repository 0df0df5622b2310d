' Implements a port control that pairs a mode combo box (CbwCombo) with a VT column (PortVT) and a
' slot column (PortSlot), keeping both columns on the same CbwModes value. When the combo text
' changes, CbwCombo_TextChanged turns the selected value tag into a mode, then layers, sizes,
' enables and assigns menus to the two columns. When the combo's value changes,
' CbwCombo_OnCbValueChanged either unassigns unpasted VTs and slots after a user edit, or restores
' them when the value was not edited. It raises events so the host can unhairpin, re-hairpin or
' re-insert cells. VtOnSlot1 changes reported by PortVT are copied to PortSlot and the layout is
' rerun. Exceptions are caught and forwarded through PassError rather than thrown.
Imports VALREVEX.VALREVEX.valrevexSlotsOC48
<System.CLSCompliant(False)> _
Partial Public Class CBWPortOc48

    ''' <summary>
    ''' TextChanged has no Handles clause, so the handler is attached here after InitializeComponent
    ''' has created CbwCombo; without it the column layout would not follow the combo text.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        AddHandler CbwCombo.TextChanged, AddressOf CbwCombo_TextChanged
    End Sub

    'Write-only Property sets ParentInfo on both PortVT and PortSlot
    Public WriteOnly Property ParentInfo() As CParentInfo
        Set(ByVal Value As CParentInfo)
            ' Both columns receive the same parent info object. There is no getter, so callers
            ' cannot read it back from this control.
            Me.PortVT.ParentInfo = Value
            Me.PortSlot.ParentInfo = Value
        End Set
    End Property

    'Event defeinition for slot mode being changed
    Public Event OnCbwSlotModeChanged(ByVal port As Integer, ByVal slot As Integer, ByVal clear As Boolean)

    'Event defeinition for vt port mode being changed
    Public Event OnVtPortModeChanged(ByVal port As Integer, ByVal vt As Integer, ByVal clear As Boolean)

    'Event definition for a slot being restored
    Public Event OnCbwSlotRestored(ByVal port As Integer, ByVal sts3 As Integer, ByVal sts1 As Integer, ByVal clear As Boolean)

    'Event definition for passing an error in a subroutine to a higher level procedure
    Public Event PassError(ByVal ex As Exception, ByVal Comment As String)


    '*********************************************************************************************************
    '   VisualNET Control Implementation
    '*********************************************************************************************************


    <System.ComponentModel.Category("_VistaNET"), _
     System.ComponentModel.DefaultValue(0), _
     System.ComponentModel.Description("The array index for CbwModes datapoint")> _
    Public Property valrevexCbwModeArrayIndex() As Integer
        Get
            ' The array index lives on the combo itself, so this property only forwards to it and
            ' holds no state of its own.
            Return CbwCombo.valrevexDpArrayIndex
        End Get
        Set(ByVal value As Integer)
            CbwCombo.valrevexDpArrayIndex = value
        End Set
    End Property

    <System.ComponentModel.Description("The maximum number of slots per column"), _
    System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexNumberOfSlots() As Integer
        Get
            ' Forwards to the slot column; the VT column's count is not touched here.
            Return Me.PortSlot.NumberOfSlots
        End Get
        Set(ByVal value As Integer)
            Me.PortSlot.NumberOfSlots = value
        End Set
    End Property

    <System.ComponentModel.DefaultValue(0), _
     System.ComponentModel.Description("The datapoint name for CbwModes datapoint"), _
     System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexCbwModeDpName() As String
        Get
            Return CbwCombo.valrevexDpName
        End Get
        Set(ByVal value As String)
            CbwCombo.valrevexDpName = value
        End Set
    End Property

    ''' <summary>
    ''' Backing value for valrevexPortIndex. It starts at 0 and is mirrored into both columns by the
    ''' setter.
    ''' </summary>
    Dim m_PortIndex As Integer = 0
    <System.ComponentModel.Category("_VistaNET"), _
     System.ComponentModel.DefaultValue(0), _
     System.ComponentModel.Description("The port index for this port (the order of the port on the screen)")> _
        Public Property valrevexPortIndex() As Integer
        Get
            Return m_PortIndex
        End Get
        Set(ByVal value As Integer)
            ' The value is pushed into PortVT and PortSlot only when it differs, so assigning the
            ' same index again does nothing. Because the field starts at 0, assigning 0 at startup
            ' never reaches the columns.
            If (m_PortIndex <> value) Then
                m_PortIndex = value
                PortVT.valrevexPortIndex = m_PortIndex
                PortSlot.valrevexPortIndex = m_PortIndex
            End If
        End Set
    End Property

    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.Description("The flag to identify if port uses CbwModes (PortA-F) or not (PortX)"), _
    System.ComponentModel.DefaultValue(False)> _
    Public Property valrevexIgnoreCbwMode() As Boolean
        Get
            ' Forwards to PortVT only; PortSlot keeps no copy of this flag.
            Return PortVT.IgnoreCbwMode
        End Get
        Set(ByVal value As Boolean)
            PortVT.IgnoreCbwMode = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the menu returned by the overridden ContextMenu. The setter applies it to the slot
    ''' column only for some modes, and the base control's menu is not set.
    ''' </summary>
    Private m_SpeMenu As System.Windows.Forms.ContextMenu

    Public Overrides Property ContextMenu() As System.Windows.Forms.ContextMenu
        Get
            Return m_SpeMenu
        End Get
        Set(ByVal Value As System.Windows.Forms.ContextMenu)
            m_SpeMenu = Value
            ' The menu is applied at once only when the slot column is already in PortD or PortE48
            ' mode; in any other mode it is only stored for the getter. Or evaluates both
            ' comparisons, which here are plain reads.
            If Me.PortSlot.CbwMode = CbwModes.CbwPortD Or Me.PortSlot.CbwMode = CbwModes.CbwPortE48 Then

                Me.PortSlot.ContextMenu = m_SpeMenu
            End If
        End Set
    End Property

    Private m_SlotMenu As System.Windows.Forms.ContextMenu
    <System.ComponentModel.DefaultValue(GetType(System.Windows.Forms.ContextMenu), Nothing), _
    System.ComponentModel.Description(""), _
    System.ComponentModel.Category("Behavior")> _
    Public Property ContextMenuSlot() As System.Windows.Forms.ContextMenu
        Get
            Return m_SlotMenu
        End Get
        Set(ByVal Value As System.Windows.Forms.ContextMenu)
            ' In modes F48, E, F, Page and Ttl the slot menu takes effect at once. In other modes
            ' it is stored, and CbwCombo_TextChanged applies it when the combo selects tag 4
            ' through 10.
            m_SlotMenu = Value
            Select Case Me.PortSlot.CbwMode
                Case CbwModes.CbwPortF48, CbwModes.CbwPortE, CbwModes.CbwPortF, CbwModes.CbwPage, CbwModes.CbwPortTtl
                    Me.PortSlot.ContextMenu = m_SlotMenu
            End Select
        End Set
    End Property

    Private m_VtMenu As System.Windows.Forms.ContextMenu
    <System.ComponentModel.DefaultValue(GetType(System.Windows.Forms.ContextMenu), Nothing), _
    System.ComponentModel.Description(""), _
    System.ComponentModel.Category("Behavior")> _
    Public Property ContextMenuVt() As System.Windows.Forms.ContextMenu
        Get
            Return m_VtMenu
        End Get
        Set(ByVal Value As System.Windows.Forms.ContextMenu)
            ' Not applied here; CbwCombo_TextChanged gives this menu to PortVT on the next
            ' non-empty combo text.
            m_VtMenu = Value
        End Set
    End Property

    ''' <summary>
    ''' Row count of the slot column captured at the start of each combo text change, before the
    ''' mode switch can alter it.
    ''' </summary>
    Private m_NumOfSlotRowsOld As Integer = 0

    ''' <summary>
    ''' Lays out the two columns for the combo's current value tag. Width 95 is a full-width column.
    ''' In split mode the slot column sits at Left 46 with width 49 and the VT column is narrowed to
    ''' 48, so both show side by side.
    ''' </summary>
    Private Sub CbwCombo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Try
            Dim index As Integer

            m_NumOfSlotRowsOld = PortSlot.NumberOfRows

            ' A missing combo or empty text is handled like tags -1, 0 and 1. Both columns are
            ' disabled and set to PortA, and the handler exits before the VT menu is restored.
            If CbwCombo Is Nothing OrElse CbwCombo.Text = "" Then

                Me.PortVT.SendToBack()

                Me.PortSlot.BringToFront()
                Me.PortSlot.Left = Me.PortVT.Left
                Me.PortSlot.Width = 95

                Me.PortVT.CbwMode = CbwModes.CbwPortA
                Me.PortSlot.CbwMode = CbwModes.CbwPortA
                Me.PortVT.ContextMenu = Nothing
                Me.PortSlot.ContextMenu = Nothing
                Me.PortVT.Enabled = False
                Me.PortSlot.Enabled = False

                Exit Sub
            End If

            ' The VT menu is restored for every non-empty text, so disabled modes reach here with
            ' it set and then clear it again below.
            Me.PortVT.ContextMenu = m_VtMenu
            ' Aligns the slot column's VtOnSlot1 with the VT column's setting before the cases
            ' below read it. False is passed as the edited flag because this only syncs display
            ' state.
            If Me.PortVT.VtOnSlot1Set <> Me.PortSlot.VtOnSlot1 Then Me.PortSlot.SetVtOnSlot1(Me.PortVT.VtOnSlot1Set, False)

            If CbwCombo Is Nothing OrElse CbwCombo.Text = "" Then
                index = -1
            Else
                ' ValueTag maps the visible text to its numeric tag. Tags outside -1 through 10
                ' match no case, so only the menu and VtOnSlot1 sync above take effect.
                index = CbwCombo.ValueTag(CbwCombo.Text)
            End If

            ' Example: tag 6 with VtOnSlot1Set True gives PortF48 on both columns, the slot column
            ' in front at Left 46 and width 49, and the VT column at width 48. With VtOnSlot1Set
            ' False, the slot column takes the VT column's Left and width 95.
            Select Case index
                Case -1, 0, 1
                    Me.PortVT.SendToBack()

                    Me.PortSlot.BringToFront()
                    Me.PortSlot.Left = Me.PortVT.Left
                    Me.PortSlot.Width = 95

                    Me.PortVT.CbwMode = CbwModes.CbwPortA
                    Me.PortSlot.CbwMode = CbwModes.CbwPortA
                    Me.PortVT.ContextMenu = Nothing
                    Me.PortSlot.ContextMenu = Nothing
                    Me.PortVT.Enabled = False
                    Me.PortSlot.Enabled = False
                ' Tags 2 and 3 (PortB, PortC) put the VT column in front at full width with the
                ' slot column behind it and no slot menu. The slot column's width is left as it
                ' was.
                Case 2
                    Me.PortVT.Enabled = True
                    Me.PortSlot.Enabled = True

                    Me.PortVT.BringToFront()
                    Me.PortSlot.SendToBack()
                    Me.PortVT.Width = 95

                    Me.PortVT.CbwMode = CbwModes.CbwPortB
                    Me.PortSlot.CbwMode = CbwModes.CbwPortB
                    Me.PortSlot.ContextMenu = Nothing
                Case 3
                    Me.PortVT.Enabled = True
                    Me.PortSlot.Enabled = True

                    Me.PortVT.BringToFront()
                    Me.PortSlot.SendToBack()
                    Me.PortVT.Width = 95

                    Me.PortVT.CbwMode = CbwModes.CbwPortC
                    Me.PortSlot.CbwMode = CbwModes.CbwPortC
                    Me.PortSlot.ContextMenu = Nothing
                ' Tags 4 and 5 (PortD, PortE48) show the slot column in front at full width and
                ' give it the slot menu; the VT column stays enabled behind it.
                Case 4
                    Me.PortVT.Enabled = True
                    Me.PortSlot.Enabled = True

                    Me.PortVT.SendToBack()

                    Me.PortSlot.BringToFront()
                    Me.PortSlot.Left = Me.PortVT.Left
                    Me.PortSlot.Width = 95

                    Me.PortVT.CbwMode = CbwModes.CbwPortD
                    Me.PortSlot.CbwMode = CbwModes.CbwPortD
                    Me.PortSlot.ContextMenu = m_SlotMenu
                Case 5
                    Me.PortVT.Enabled = True
                    Me.PortSlot.Enabled = True

                    Me.PortVT.SendToBack()

                    Me.PortSlot.BringToFront()
                    Me.PortSlot.Left = Me.PortVT.Left
                    Me.PortSlot.Width = 95

                    Me.PortVT.CbwMode = CbwModes.CbwPortE48
                    Me.PortSlot.CbwMode = CbwModes.CbwPortE48
                    Me.PortSlot.ContextMenu = m_SlotMenu
                Case 6
                    Me.PortVT.Enabled = True
                    Me.PortSlot.Enabled = True

                    Me.PortVT.SendToBack()
                    Me.PortSlot.BringToFront()
                    ' Tags 6, 7, 8 and 10 choose the split layout only from the VT column's
                    ' VtOnSlot1Set.
                    If Me.PortVT.VtOnSlot1Set Then
                        Me.PortSlot.Width = 49
                        Me.PortSlot.Left = 46
                        Me.PortVT.Width = 48
                    Else
                        Me.PortSlot.Left = Me.PortVT.Left
                        Me.PortSlot.Width = 95
                    End If
                    Me.PortVT.CbwMode = CbwModes.CbwPortF48
                    Me.PortSlot.CbwMode = CbwModes.CbwPortF48
                    Me.PortSlot.ContextMenu = m_SlotMenu
                Case 7
                    Me.PortVT.Enabled = True
                    Me.PortSlot.Enabled = True

                    Me.PortVT.SendToBack()
                    Me.PortSlot.BringToFront()
                    If Me.PortVT.VtOnSlot1Set Then
                        Me.PortSlot.Width = 49
                        Me.PortSlot.Left = 46
                        Me.PortVT.Width = 48
                    Else
                        Me.PortSlot.Left = Me.PortVT.Left
                        Me.PortSlot.Width = 95
                    End If
                    Me.PortVT.CbwMode = CbwModes.CbwPortE
                    Me.PortSlot.CbwMode = CbwModes.CbwPortE
                    Me.PortSlot.ContextMenu = m_SlotMenu
                Case 8
                    Me.PortVT.Enabled = True
                    Me.PortSlot.Enabled = True

                    Me.PortVT.SendToBack()

                    Me.PortSlot.BringToFront()
                    If Me.PortVT.VtOnSlot1Set Then
                        Me.PortSlot.Width = 49
                        Me.PortSlot.Left = 46
                        Me.PortVT.Width = 48
                    Else
                        Me.PortSlot.Left = Me.PortVT.Left
                        Me.PortSlot.Width = 95
                    End If
                    Me.PortVT.CbwMode = CbwModes.CbwPortF
                    Me.PortSlot.CbwMode = CbwModes.CbwPortF
                    Me.PortSlot.ContextMenu = m_SlotMenu
                Case 9
                    Me.PortVT.Enabled = True
                    Me.PortSlot.Enabled = True

                    Me.PortVT.SendToBack()

                    Me.PortSlot.BringToFront()
                    ' Page mode (tag 9) also splits when the slot column's own VtOnSlot1 is set,
                    ' so either flag is enough.
                    If Me.PortVT.VtOnSlot1Set = True Or Me.PortSlot.VtOnSlot1 = True Then
                        Me.PortSlot.Width = 49
                        Me.PortSlot.Left = 46
                        Me.PortVT.Width = 48
                    Else
                        Me.PortSlot.Left = Me.PortVT.Left
                        Me.PortSlot.Width = 95
                    End If
                    Me.PortVT.CbwMode = CbwModes.CbwPage
                    Me.PortSlot.CbwMode = CbwModes.CbwPage
                    Me.PortSlot.ContextMenu = m_SlotMenu
                Case 10
                    Me.PortVT.Enabled = True
                    Me.PortSlot.Enabled = True

                    Me.PortVT.SendToBack()

                    Me.PortSlot.BringToFront()
                    If Me.PortVT.VtOnSlot1Set Then
                        Me.PortSlot.Width = 49
                        Me.PortSlot.Left = 46
                        Me.PortVT.Width = 48
                    Else
                        Me.PortSlot.Left = Me.PortVT.Left
                        Me.PortSlot.Width = 95
                    End If
                    Me.PortVT.CbwMode = CbwModes.CbwPortTtl
                    Me.PortSlot.CbwMode = CbwModes.CbwPortTtl
                    Me.PortSlot.ContextMenu = m_SlotMenu
            End Select

        Catch ex As Exception
            ' Errors are reported with the control name and handler name and are not rethrown, so
            ' a failed layout leaves whatever was already set.
            RaiseEvent PassError(ex, Me.Name & ".CbwCombo_TextChanged")
        End Try

    End Sub

    'CbwCombo value changed
    Private Sub CbwCombo_OnCbValueChanged(ByVal cb As valrevexComboBox) Handles CbwCombo.OnCbValueChanged

        ' Handles a committed combo value. An edited value unassigns unpasted VTs and slots for
        ' the new mode. An unedited value restores both columns and re-raises hairpin and restore
        ' events so the host can rebuild its state.
        Dim portIndex As Integer, vtIndex As Integer
        Dim vt As C_Vt, slotIndex As Integer, slot As C_Slot

        Try
            If (cb.IsEdited) Then

                'Mode was changed
                'Only restore cells that were edited beforehand
                For portIndex = 0 To Me.PortVT.NumberOfVts - 1
                    ' For each VT: a hairpinned VT raises OnVtPortModeChanged with clear True. A
                    ' VT not yet pasted is first restored if edited, then unassigned; pasted VTs
                    ' keep their assignment.
                    vt = Me.PortVT.VT(portIndex)

                    'if VT is hairpinned then unhairpin it
                    If Me.PortVT.VT(portIndex).Hairpinned Then
                        RaiseEvent OnVtPortModeChanged(vt.Port, vt.Vt, True)
                    End If

                    'If VT has not yet been pasted, unassign its type
                    If Not vt.HasBeenPasted Then
                        If (vt.Edited) Then
                            Me.PortVT.RestoreVt(portIndex)
                        End If
                        Me.PortVT.UnassignVt(portIndex)
                    End If

                Next

                For slotIndex = 0 To Me.PortSlot.NumberOfSlots - 1
                    ' A hairpinned slot raises the clear event only if the slot itself is not
                    ' pasted.
                    slot = Me.PortSlot.Slot(slotIndex)

                    'if slot is hairpinned then unhairpin it
                    If Me.PortSlot.Slot(slotIndex).Hairpinned AndAlso (Not slot.HasBeenPasted) Then
                        RaiseEvent OnCbwSlotModeChanged(slot.Port, slot.Slot, True)
                    End If

                    ' A slot is kept when either the slot or its slot type in PortSlot is marked
                    ' pasted. And evaluates both sides; otherwise it is restored if edited and
                    ' then unassigned.
                    If ((Not slot.HasBeenPasted) And (Not Me.PortSlot.SlotTypeIsPasted(CInt(slot.Index)))) Then
                        'If slot has not yet been pasted, unassign its type
                        If ((slot.Edited) OrElse (Me.PortSlot.SlotTypeEdited(CInt(slot.Index)))) Then
                            Me.PortSlot.RestoreSlot(slotIndex)
                        End If
                        Me.PortSlot.UnassignSlot(slotIndex, True)
                    End If

                Next

                'change the VtOnSlot1Set property according to the new port type
                Dim index As Integer
                ' The tag is read again here to choose VtOnSlot1Set for the new mode. Tags 1, 4
                ' and 5 clear it, and 2 and 3 set it.
                index = -1
                If Not CbwCombo Is Nothing Then
                    If Not CbwCombo.Text = "" Then
                        index = CbwCombo.ValueTag(CbwCombo.Text)
                    End If
                End If

                Select Case index
                    Case 1, 4, 5
                        Me.PortVT.VtOnSlot1Set = False

                    Case 2, 3
                        Me.PortVT.VtOnSlot1Set = True

                    Case Else
                        ' For every other tag, the earlier setting comes back only if it was set
                        ' before and is clear now. Example: set before, cleared by tag 1, then tag
                        ' 7 is chosen, so it is restored.
                        If (Me.PortVT.VtOnSlot1SetPrev And (Not Me.PortVT.VtOnSlot1Set)) Then
                            Me.PortVT.VtOnSlot1SetRestore()
                        End If
                End Select
            Else

                ' For an unedited value, VtOnSlot1Set is reverted first so the restored cells
                ' below use the earlier split state.
                Me.PortVT.VtOnSlot1SetRestore()

                'Restore all VTs and slots
                If Me.PortVT.IsEdited Then
                    ' Two passes surround Restore. Before it, edited hairpinned VTs raise clear
                    ' False; after it, every hairpinned VT raises again, so an edited VT that
                    ' stays hairpinned produces two events.
                    For vtIndex = 0 To Me.PortVT.NumberOfVts - 1
                        vt = Me.PortVT.VT(vtIndex)
                        If vt.Edited AndAlso vt.Hairpinned Then
                            'if VT is hairpinned then unhairpin it
                            RaiseEvent OnVtPortModeChanged(vt.Port, vt.Vt, False)
                        End If
                    Next
                    Me.PortVT.Restore()
                    For vtIndex = 0 To Me.PortVT.NumberOfVts - 1
                        vt = Me.PortVT.VT(vtIndex)
                        'If a VT is hairpinned, call OnVtPortModeChanged
                        If vt.Hairpinned Then
                            RaiseEvent OnVtPortModeChanged(vt.Port, vt.Vt, False)
                        End If
                    Next
                End If

                ' Slots follow the same pattern. After Restore, each assigned slot raises
                ' OnCbwSlotRestored with the port index, Sts3 and Sts1, then hairpinned slots are
                ' re-hairpinned.
                If Me.PortSlot.IsEdited Then
                    For slotIndex = 0 To Me.PortSlot.NumberOfSlots - 1
                        slot = Me.PortSlot.Slot(slotIndex)
                        If slot.Edited AndAlso slot.Hairpinned Then
                            'If slot is hairpinned then unhairpin it
                            RaiseEvent OnCbwSlotModeChanged(slot.Port, slot.Slot, False)
                        End If
                    Next

                    'before restoring each slot, restore flags for its 1st sts3 (all types)
                    Me.PortSlot.Restore()

                    'if a slot is hairpinned then call OnCbwSlotModeChanged(...)
                    For slotIndex = 0 To Me.PortSlot.NumberOfSlots - 1
                        slot = Me.PortSlot.Slot(slotIndex)
                        'if slot exists after being horizontally shrunk, re-insert it
                        If slot.Assigned Then
                            ' Uses PortSlot's port index rather than slot.Port, so the host
                            ' receives the index set through valrevexPortIndex.
                            RaiseEvent OnCbwSlotRestored(Me.PortSlot.valrevexPortIndex, slot.Sts3, slot.Sts1, False)
                        End If
                        If slot.Hairpinned Then
                            're-hairpin a slot assigned not by a user
                            RaiseEvent OnCbwSlotModeChanged(slot.Port, slot.Slot, False)
                        End If

                    Next
                    'remember value  of VtOnSlot1 to be restored if user selects another cbwMode

                    Me.PortSlot.VtOnSlot1Prev = Me.PortSlot.VtOnSlot1
                End If

                'end of work in Datapoint was restored mode
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".CbwCombo_TextChanged")
        End Try
    End Sub

    'PortVT CbwMode changed
    Private Sub PortVT_VtOnSlot1Changed(ByVal newVal As Boolean, ByVal isEdited As Boolean) Handles PortVT.VtOnSlot1Changed
        Try
            ' Copies the new VtOnSlot1 value and its edited flag to the slot column, so the split
            ' state of both columns stays the same.
            Me.PortSlot.SetVtOnSlot1(newVal, isEdited)

            'This mehtod changes visibility of vt and slot columns
            CbwCombo_TextChanged(Nothing, Nothing)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".PortVT_VtOnSlot1Changed")
        End Try
    End Sub

End Class
