' Hosts a mode combo box and two port editors, PortVT and PortSlot, and keeps them in step. When
' the combo text changes, CbwCombo_TextChanged maps the selected value tag to a CbwModes value and
' applies it to both editors, together with their z-order, width, position, enabled state and
' context menu. When the combo value is committed, CbwCombo_OnCbValueChanged either clears the
' previous VT and slot assignments or restores them, and raises events so the host can update
' other ports. A VtOnSlot1 change in PortVT is pushed to PortSlot, and then the layout is
' recomputed by calling the text-change handler again. The menu properties only store their menus
' until the current mode allows them to be attached.
#Region " Imports "

Imports ValrevexObjects

#End Region

#Region " VALREVEX: CBWPort "

''' <summary>
''' A user control that chooses which of its two child editors, PortVT or PortSlot, is visible and
''' active for the port, based on the value selected in CbwCombo.
''' </summary>
<System.CLSCompliant(False)> _
Public Class CBWPort
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The handler is attached after InitializeComponent, so text assigned to the combo by the
        ' designer does not run the layout logic during construction.
        AddHandler CbwCombo.TextChanged, AddressOf CbwCombo_TextChanged
    End Sub

    ''' <summary>
    ''' Write-only: the same parent info object is passed on to both child editors, and nothing is
    ''' kept in this control.
    ''' </summary>
    Public WriteOnly Property ParentInfo() As CParentInfo
        Set(ByVal Value As CParentInfo)
            PortVT.ParentInfo = Value
            PortSlot.ParentInfo = Value
        End Set
    End Property

    '================================================================
    Public Event OnVtPortModeChanged(ByVal port As Integer, ByVal vt As Integer, ByVal clear As Boolean)
    ''' <summary>
    ''' Raised after a committed restore, once for each slot that is still assigned, with this
    ''' port's index and the slot's Sts value.
    ''' </summary>
    Public Event OnCbwSlotRestored(ByVal port As Integer, ByVal slot As Integer, ByVal clear As Boolean)

    ''' <summary>
    ''' Every handler in this control catches its exceptions and reports them here, together with
    ''' the control name and a method label, instead of rethrowing them.
    ''' </summary>
    Public Event PassError(ByVal ex As Exception, ByVal [Comment] As String)

#Region " Properties "
    ''' <summary>The array index for CbwModes datapoint </summary>
    <System.ComponentModel.Description("The array index for CbwModes datapoint"), _
    System.ComponentModel.Category("_VistaNET"), _
     System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexCbwModeArrayIndex() As Integer
        Get
            Return CbwCombo.valrevexDpArrayIndex
        End Get
        Set(ByVal Value As Integer)
            CbwCombo.valrevexDpArrayIndex = Value
        End Set
    End Property

    <System.ComponentModel.Description("The datapoint name for CbwModes datapoint"), _
     System.ComponentModel.Category("_VistaNET"), _
      System.ComponentModel.DefaultValue(0)> _
     Public Property valrevexCbwModeDpName() As String
        Get
            Return CbwCombo.valrevexDpName
        End Get
        Set(ByVal Value As String)
            CbwCombo.valrevexDpName = Value
        End Set
    End Property

    Private m_PortIndex As Integer = 0
    <System.ComponentModel.Description("The port index for this port (the order of the port on the screen)"), _
     System.ComponentModel.Category("_VistaNET"), _
     System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexPortIndex() As Integer
        Get
            Return m_PortIndex
        End Get
        Set(ByVal Value As Integer)
            ' Values are passed to the children only when they change. Because the field starts at
            ' 0, assigning 0 first leaves both children with whatever index they already had.
            If m_PortIndex <> Value Then
                m_PortIndex = Value
                PortVT.valrevexPortIndex = m_PortIndex
                PortSlot.valrevexPortIndex = m_PortIndex
            End If
        End Set
    End Property

    '-------------------------------
    <System.ComponentModel.Description("The flag to identify if port uses CbwModes (PortA-F) or not (PortX)"), _
  System.ComponentModel.Category("_VistaNET"), _
   System.ComponentModel.DefaultValue(False)> _
  Public Property valrevexIgnoreCbwMode() As Boolean
        Get
            Return PortVT.IgnoreCbwMode
        End Get
        Set(ByVal Value As Boolean)
            PortVT.IgnoreCbwMode = Value
        End Set
    End Property

#Region " Menus "

    '----------------------------------------------- SPE Menu
    Private m_SpeMenu As ContextMenu
    ''' <summary>Overrides of control's ContextMenu</summary>
    ''' <value>ContextMenu</value>
    Public Overrides Property ContextMenu() As ContextMenu
        Get
            Return m_SpeMenu
        End Get
        Set(ByVal Value As ContextMenu)
            ' The getter returns only this stored menu and the control's own base menu is never
            ' set. The menu is attached to PortSlot right away only if the slot is already in an
            ' SPE mode; otherwise CbwCombo_TextChanged attaches it when an SPE mode is chosen.
            m_SpeMenu = Value
            If PortSlot.CbwMode = CbwModes.Spe_Send Or PortSlot.CbwMode = CbwModes.Spe_Receive Then
                PortSlot.ContextMenu = m_SpeMenu
            End If
        End Set
    End Property

    '----------------------------------------------- Slot Menu
    Private m_SlotMenu As ContextMenu
    ''' <summary>Property of control's ContextMenuSlot</summary>
    ''' <value>ContextMenu</value>
    ''' <remarks>ContextMenuSlot property is used to add new Menu item to menuDefs class</remarks>
    <System.ComponentModel.Category("Behavior"), _
     System.ComponentModel.DefaultValue(GetType(ContextMenu), Nothing), _
     System.ComponentModel.Description("")> _
     Public Overloads Property ContextMenuSlot() As ContextMenu
        Get
            Return m_SlotMenu
        End Get
        Set(ByVal Value As ContextMenu)
            m_SlotMenu = Value
            ' The menu is attached to PortSlot only in the four CBW/NoCBW modes. In any other mode
            ' it is just stored until CbwCombo_TextChanged selects one of those modes.
            Select Case PortSlot.CbwMode
                Case CbwModes.Cbw_Dig, CbwModes.Cbw_Ana, CbwModes.NoCbw_Dig, CbwModes.NoCbw_Ana
                    PortSlot.ContextMenu = m_SlotMenu
            End Select
        End Set
    End Property

    '----------------------------------------------- Vt Menu
    Private m_VtMenu As ContextMenu
    ''' <summary>Property of control's ContextMenuVt</summary>
    ''' <value>ContextMenu</value>
    ''' <remarks>ContextMenuVt property is used to add new Menu item to menuDefs class</remarks>
    <System.ComponentModel.Category("Behavior"), _
     System.ComponentModel.DefaultValue(GetType(ContextMenu), Nothing), _
     System.ComponentModel.Description("")> _
    Public Overloads Property ContextMenuVt() As ContextMenu
        Get
            Return m_VtMenu
        End Get
        Set(ByVal Value As ContextMenu)
            ' Only stored here. It reaches PortVT the next time CbwCombo_TextChanged runs with
            ' non-empty combo text.
            m_VtMenu = Value
        End Set
    End Property

#End Region
#End Region

    Dim m_NumOfSlotRowsOld As Integer = 0
    ''' <summary>
    ''' Turns the combo's current text into a layout. In modes 2 and 3 PortVT is in front at width
    ''' 95. In modes 4 and 5 PortSlot is in front with the SPE menu. Modes 6 to 9 put PortSlot in
    ''' front with the slot menu. An empty text or mode -1 or 1 disables both editors. sender and e
    ''' are never read, so the method can be called with Nothing to recompute the layout.
    ''' </summary>
    Private Sub CbwCombo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            m_NumOfSlotRowsOld = PortSlot.NumberOfRows
            If CbwCombo Is Nothing OrElse CbwCombo.Text = "" Then
                PortVT.SendToBack()
                PortSlot.BringToFront()
                PortSlot.Left = PortVT.Left
                PortSlot.Width = 95
                PortVT.CbwMode = CbwModes.None
                PortSlot.CbwMode = CbwModes.None
                PortVT.ContextMenu = Nothing
                PortSlot.ContextMenu = Nothing
                PortVT.Enabled = False
                PortSlot.Enabled = False
                Exit Sub

            End If

            PortVT.ContextMenu = m_VtMenu
            ' PortSlot's VtOnSlot1 flag is brought back into line with PortVT's setting before any
            ' layout depends on it. False is passed for the edited flag because this is a resync,
            ' not a user edit.
            If PortVT.VtOnSlot1Set <> PortSlot.VtOnSlot1 Then PortSlot.SetVtOnSlot1(PortVT.VtOnSlot1Set, False)

            ' -1 means no selection. A tag that matches no case below, for example 0 or 10, leaves
            ' the previous layout and modes unchanged, apart from the VT menu and the sync done
            ' above.
            Dim mode As Int32 = -1
            If CbwCombo IsNot Nothing AndAlso CbwCombo.Text <> "" Then
                mode = CbwCombo.ValueTag(CbwCombo.Text)
            End If
            Select Case mode

                'e.NONE
                Case -1, 1
                    PortVT.SendToBack()
                    PortSlot.BringToFront()
                    PortSlot.Left = PortVT.Left
                    PortSlot.Width = 95
                    PortVT.CbwMode = CbwModes.None
                    PortSlot.CbwMode = CbwModes.None
                    PortVT.ContextMenu = Nothing
                    PortSlot.ContextMenu = Nothing
                    PortVT.Enabled = False
                    PortSlot.Enabled = False

                    'g.BW
                Case 2
                    PortVT.Enabled = True
                    PortSlot.Enabled = True
                    PortVT.BringToFront()
                    PortSlot.SendToBack()
                    PortVT.Width = 95
                    PortVT.CbwMode = CbwModes.Bitwise
                    PortSlot.CbwMode = CbwModes.Bitwise
                    PortSlot.ContextMenu = Nothing

                    'f.CH
                Case 3
                    PortVT.Enabled = True
                    PortSlot.Enabled = True
                    PortVT.BringToFront()
                    PortSlot.SendToBack()
                    PortVT.Width = 95
                    PortVT.CbwMode = CbwModes.Character
                    PortSlot.CbwMode = CbwModes.Character
                    PortSlot.ContextMenu = Nothing

                    'g.SPE Send
                Case 4
                    ' The SPE modes place PortSlot over PortVT's left edge at the full width of 95
                    ' and give it the SPE menu. The SPE Receive case below differs only in the
                    ' mode value.
                    PortVT.Enabled = True
                    PortSlot.Enabled = True
                    PortVT.SendToBack()
                    PortSlot.BringToFront()
                    PortSlot.Left = PortVT.Left
                    PortSlot.Width = 95
                    PortVT.CbwMode = CbwModes.Spe_Send
                    PortSlot.CbwMode = CbwModes.Spe_Send
                    PortSlot.ContextMenu = m_SpeMenu

                    'g.SPE Receive
                Case 5
                    PortVT.Enabled = True
                    PortSlot.Enabled = True
                    PortVT.SendToBack()
                    PortSlot.BringToFront()
                    PortSlot.Left = PortVT.Left
                    PortSlot.Width = 95
                    PortVT.CbwMode = CbwModes.Spe_Receive
                    PortSlot.CbwMode = CbwModes.Spe_Receive
                    PortSlot.ContextMenu = m_SpeMenu

                Case 6
                    PortVT.Enabled = True
                    PortSlot.Enabled = True
                    PortVT.SendToBack()
                    PortSlot.BringToFront()
                    ' When VtOnSlot1Set is true, the area is split instead of giving PortSlot the
                    ' full 95. For example, if PortVT sits at Left 0, it covers 0 to 47 at width
                    ' 48 and PortSlot covers 46 to 94 at width 49. The same split is used in cases
                    ' 7, 8 and 9.
                    If PortVT.VtOnSlot1Set Then
                        PortSlot.Width = 49
                        PortSlot.Left = 46
                        PortVT.Width = 48
                    Else
                        PortSlot.Left = PortVT.Left
                        PortSlot.Width = 95
                    End If

                    PortVT.CbwMode = CbwModes.Cbw_Dig
                    PortSlot.CbwMode = CbwModes.Cbw_Dig
                    PortSlot.ContextMenu = m_SlotMenu

                    'g.CBW ANA

                Case 7
                    PortVT.Enabled = True
                    PortSlot.Enabled = True
                    PortVT.SendToBack()
                    PortSlot.BringToFront()
                    If PortVT.VtOnSlot1Set Then
                        PortSlot.Width = 49
                        PortSlot.Left = 46
                        PortVT.Width = 48
                    Else
                        PortSlot.Left = PortVT.Left
                        PortSlot.Width = 95
                    End If

                    PortVT.CbwMode = CbwModes.Cbw_Ana
                    PortSlot.CbwMode = CbwModes.Cbw_Ana
                    PortSlot.ContextMenu = m_SlotMenu

                Case 8
                    PortVT.Enabled = True
                    PortSlot.Enabled = True
                    PortVT.SendToBack()
                    PortSlot.BringToFront()
                    If PortVT.VtOnSlot1Set Then
                        PortSlot.Width = 49
                        PortSlot.Left = 46
                        PortVT.Width = 48
                    Else
                        PortSlot.Left = PortVT.Left
                        PortSlot.Width = 95
                    End If

                    PortVT.CbwMode = CbwModes.NoCbw_Dig
                    PortSlot.CbwMode = CbwModes.NoCbw_Dig
                    PortSlot.ContextMenu = m_SlotMenu

                Case 9
                    PortVT.Enabled = True
                    PortSlot.Enabled = True
                    PortVT.SendToBack()
                    PortSlot.BringToFront()
                    If PortVT.VtOnSlot1Set Then
                        PortSlot.Width = 49
                        PortSlot.Left = 46
                        PortVT.Width = 48
                    Else
                        PortSlot.Left = PortVT.Left
                        PortSlot.Width = 95
                    End If

                    PortVT.CbwMode = CbwModes.NoCbw_Ana
                    PortSlot.CbwMode = CbwModes.NoCbw_Ana
                    PortSlot.ContextMenu = m_SlotMenu

            End Select

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CbwCombo_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the combo value is committed. If the combo was edited, the old assignments are
    ''' cleared for the new mode. If not, the stored VT and slot state, including VtOnSlot1, is
    ''' restored and listeners are told what came back.
    ''' </summary>
    Private Sub CbwCombo_OnCbValueChanged(ByVal cb As valrevexComboBox) Handles CbwCombo.OnCbValueChanged
        Try
            Dim mode As Int32

            If cb.IsEdited Then
                ' clear all vts and user slot changes
                Dim j As Integer, v As CVt
                ' Hairpinned VTs are reported with clear set to True so the host can release the
                ' linked port. Items marked as pasted are kept, and every other item is first
                ' restored if it was edited and then unassigned.
                For j = 0 To PortVT.NumberOfVts - 1
                    v = PortVT.VT(j)
                    If v.Hairpinned Then
                        RaiseEvent OnVtPortModeChanged(v.Port, v.Vt, True)
                    End If
                    If Not v.HasBeenPasted Then
                        If v.Edited Then PortVT.RestoreVt(j)
                        PortVT.UnassignVt(j)
                    End If
                Next

                Dim i As Integer, s As CSlot
                For i = 0 To PortSlot.NumberOfSlots - 1
                    s = PortSlot.Slot(i)
                    If Not s.HasBeenPasted Then
                        If s.Edited Then PortSlot.RestoreSlot(i)
                        PortSlot.UnassignSlot(i)
                    End If
                Next

                mode = -1
                If CbwCombo IsNot Nothing AndAlso CbwCombo.Text <> "" Then
                    mode = CbwCombo.ValueTag(CbwCombo.Text)
                End If
                ' Cbw_Ana, Cbw_Dig and NoCbw_Ana turn VtOnSlot1 off, while NoCbw_Dig and Character
                ' turn it on. Any other mode puts back the earlier setting, but only if it was on
                ' before and is off now.
                Select Case mode
                    Case CbwModes.Cbw_Ana, CbwModes.Cbw_Dig, CbwModes.NoCbw_Ana
                        PortVT.VtOnSlot1Set = False
                    Case CbwModes.NoCbw_Dig, CbwModes.Character
                        PortVT.VtOnSlot1Set = True
                    Case Else
                        If PortVT.VtOnSlot1SetPrev And Not PortVT.VtOnSlot1Set Then PortVT.VtOnSlot1SetRestore()
                End Select

            Else
                ' Restores VtOnSlot1 first, so the VT and slot restores below run against the
                ' setting that was in place before the edit.
                PortVT.VtOnSlot1SetRestore()
                Dim k As Integer, v As CVt
                If PortVT.IsEdited Then
                    For k = 0 To PortVT.NumberOfVts - 1
                        v = PortVT.VT(k)
                        ' Edited hairpinned VTs are reported before the restore, and every
                        ' hairpinned VT is reported again after it. Listeners therefore see both
                        ' the VTs that are being dropped and the ones that come back, all with
                        ' clear set to False.
                        If v.Edited AndAlso v.Hairpinned Then RaiseEvent OnVtPortModeChanged(v.Port, v.Vt, False)
                    Next
                    PortVT.Restore()
                    For k = 0 To PortVT.NumberOfVts - 1
                        v = PortVT.VT(k)
                        If v.Hairpinned Then RaiseEvent OnVtPortModeChanged(v.Port, v.Vt, False)
                    Next
                End If

                Dim s As CSlot
                If PortSlot.IsEdited Then
                    ' After the restore, each slot that is still assigned is reported with this
                    ' port's index so other ports can check it again.
                    PortSlot.Restore()

                    'Check the validity of the previous slots
                    For k = 0 To PortSlot.NumberOfSlots - 1
                        s = PortSlot.Slot(k)

                        If s.Assigned Then RaiseEvent OnCbwSlotRestored(PortSlot.valrevexPortIndex, s.Sts, False)
                    Next
                End If

            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CbwCombo_TextChanged")
        End Try
    End Sub

    Private Sub PortVT_VtOnSlot1Changed(ByVal newVal As Boolean, ByVal isEdited As Boolean) Handles PortVT.VtOnSlot1Changed
        Try
            PortSlot.SetVtOnSlot1(newVal, isEdited)

            ' Passing Nothing reruns the layout for the current mode, so the split widths for
            ' VtOnSlot1 take effect in modes 6 to 9.
            CbwCombo_TextChanged(Nothing, Nothing)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".PortVT_VtOnSlot1Changed")
        End Try
    End Sub


End Class

#End Region 'VALREVEX: CBWPort
