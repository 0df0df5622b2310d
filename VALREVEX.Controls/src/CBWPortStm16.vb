' Keeps a mode selector, CbwCombo, in step with two child views, PortTu and PortSlot. When the
' combo text changes, CbwCombo_TextChanged maps the selected value tag to a CbwModesSdh mode and
' sets that mode on both children. It also decides which child sits in front, sets widths and
' positions, and chooses which stored context menu each child gets. When the combo value changes,
' CbwCombo_OnCbValueChanged either releases TUs and slots (if the combo reports it is edited) or
' restores their saved state, raising events for hairpinned entries. Port index and parent info
' are pushed down to both children, and handlers report exceptions through PassError instead of
' throwing.
Imports VALREVEX.CTypes
#Region "Partial Class CBWPortStm16 - Methods & Variables"
Partial Public Class CBWPortStm16

#Region "Declarations & Events"
    ''' <summary>
    ''' Mirrored into PortTu and PortSlot by the valrevexPortIndex setter, which pushes it only when
    ''' the value actually changes.
    ''' </summary>
    Private m_PortIndex As Integer = 0
    ''' <summary>
    ''' Captures PortSlot.NumberOfRows at the start of every mode change in CbwCombo_TextChanged.
    ''' </summary>
    Private m_NumOfSlotRowsOld As Integer = 0
    ''' <summary>
    ''' Menus are kept here so they can be reattached on each mode change. m_SpeMenu goes to
    ''' PortSlot in Se1/Se5 modes, m_SlotMenu to PortSlot in the slot modes, and m_TuMenu to PortTu
    ''' whenever the combo text is non-empty.
    ''' </summary>
    Private m_SpeMenu, m_SlotMenu, m_TuMenu As ContextMenu
    ''' <summary>
    ''' Clear is True when a slot is released because the mode was edited, and False when it is
    ''' reported during a restore.
    ''' </summary>
    Public Event OnCbwSlotModeChanged(ByVal [Port] As Integer, ByVal [Slot] As Integer, ByVal [Clear] As Boolean)
    Public Event OnTuPortModeChanged(ByVal [Port] As Integer, ByVal [Tu] As Integer, ByVal [Clear] As Boolean)
    ''' <summary>
    ''' Raised only from the restore path, once per assigned slot, with Clear False.
    ''' </summary>
    Public Event OnCbwSlotRestored(ByVal [Port] As Integer, ByVal vc4 As Integer, ByVal tug3 As Integer, ByVal [Clear] As Boolean)
    ''' <summary>
    ''' Each handler in this class catches its own exceptions and raises this with the control name
    ''' and method name, so nothing propagates to the caller.
    ''' </summary>
    Public Event PassError(ByVal ex As Exception, ByVal Comment As String)
#End Region


#Region "Constructors"
    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Wired by AddHandler rather than Handles; PortVT_TuOnSlot1Changed also calls the handler
        ' directly with Nothing arguments, so it must never read sender or e.
        AddHandler CbwCombo.TextChanged, AddressOf CbwCombo_TextChanged
    End Sub
#End Region

#Region "VALREVEX Properties"

    ''' <summary>
    ''' Write-only: the same CParentInfo instance is handed to both child views and no copy is kept
    ''' here.
    ''' </summary>
    Public WriteOnly Property ParentInfo() As CParentInfo
        Set(ByVal value As CParentInfo)
            PortTu.ParentInfo = value
            PortSlot.ParentInfo = value
        End Set
    End Property

    <System.ComponentModel.Category("_VistaNET")> _
    <System.ComponentModel.DefaultValue(0)> _
    <System.ComponentModel.Description("The array index for CbwModesSdh datapoint")> _
    Public Property valrevexCbwModeArrayIndex() As Integer
        Get
            ' Backed entirely by the combo; this control stores no copy of the index.
            Return CbwCombo.valrevexDpArrayIndex
        End Get
        Set(ByVal value As Integer)
            CbwCombo.valrevexDpArrayIndex = value
        End Set
    End Property
    <System.ComponentModel.DefaultValue(0)> _
    <System.ComponentModel.Category("_VistaNET")> _
    <System.ComponentModel.Description("The maximum number of slots per column")> _
    Public Property valrevexNumberOfSlots() As Integer
        Get
            ' Stored on PortSlot; the Nothing check and loop bounds in CbwCombo_OnCbValueChanged
            ' use this count.
            Return PortSlot.NumberOfSlots
        End Get
        Set(ByVal value As Integer)
            PortSlot.NumberOfSlots = value
        End Set
    End Property

    <System.ComponentModel.Description("The datapoint name for CbwModesSdh datapoint")> _
        <System.ComponentModel.DefaultValue(0)> _
        <System.ComponentModel.Category("_VistaNET")> _
        Public Property valrevexCbwModeDpName() As String
        Get
            Return CbwCombo.valrevexDpName
        End Get
        Set(ByVal value As String)
            CbwCombo.valrevexDpName = value
        End Set
    End Property

    <System.ComponentModel.Description("The port index for this port (the order of the port on the screen)")> _
    <System.ComponentModel.DefaultValue(0)> _
    <System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexPortIndex() As Integer
        Get
            Return m_PortIndex
        End Get
        Set(ByVal Value As Integer)
            ' Because the field starts at 0, assigning 0 to a new control pushes nothing, and the
            ' children keep whatever index they already hold.
            If m_PortIndex <> Value Then
                m_PortIndex = Value
                PortTu.valrevexPortIndex = m_PortIndex
                PortSlot.valrevexPortIndex = m_PortIndex
            Else
                Return
            End If
        End Set
    End Property

    <System.ComponentModel.Description("The flag to identify if port uses CbwModesSdh (PortA-E) or not (PortX)")> _
    <System.ComponentModel.DefaultValue(False)> _
       <System.ComponentModel.Category("_VistaNET")> _
       Public Property valrevexIgnoreCbwMode() As Boolean
        Get
            ' Held only by PortTu; PortSlot is not told about this flag.
            Return PortTu.IgnoreCbwMode
        End Get
        Set(ByVal value As Boolean)
            PortTu.IgnoreCbwMode = value
        End Set
    End Property

#End Region

#Region "Context Menus and Tooltipus"
    ''' <summary>
    ''' The base control's menu is never set, so the menu stored here is shown only through
    ''' PortSlot, and only in Se modes.
    ''' </summary>
    Public Overrides Property ContextMenu() As System.Windows.Forms.ContextMenu
        Get
            Return m_SpeMenu
        End Get
        Set(ByVal Value As System.Windows.Forms.ContextMenu)
            m_SpeMenu = Value
            ' The menu is attached at once only if PortSlot is already in Se1 or Se5; otherwise it
            ' waits for the next mode change.
            If Me.PortSlot.CbwMode = CbwModesSdh.CbwMode_Se1 Or Me.PortSlot.CbwMode = CbwModesSdh.CbwMode_Se5 Then
                Me.PortSlot.ContextMenu = m_SpeMenu
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Behavior")> _
        <System.ComponentModel.DefaultValue(GetType(ContextMenu), Nothing)> _
        <System.ComponentModel.Description("")> _
        Public Property ContextMenuSlot() As ContextMenu
        Get
            Return m_SlotMenu
        End Get
        Set(ByVal Value As ContextMenu)
            m_SlotMenu = Value
            Select Case Me.PortSlot.CbwMode
                ' The slot menu is attached immediately only in Sv or SAps modes; in other modes
                ' it is held until CbwCombo_TextChanged applies it.
                Case CbwModesSdh.CbwMode_Sv1, CbwModesSdh.CbwMode_Sv5, CbwModesSdh.CbwMode_SAps1, CbwModesSdh.CbwMode_SAps5
                    Me.PortSlot.ContextMenu = m_SlotMenu
            End Select
        End Set
    End Property

    <System.ComponentModel.Category("Behavior")> _
    <System.ComponentModel.Description("")> _
    <System.ComponentModel.DefaultValue(GetType(ContextMenu), Nothing)> _
    Public Property ContextMenuTu() As ContextMenu
        Get
            Return m_TuMenu
        End Get
        Set(ByVal Value As ContextMenu)
            ' Not applied here; PortTu receives it on the next CbwCombo_TextChanged with non-empty
            ' combo text.
            m_TuMenu = Value
        End Set
    End Property

#End Region

#Region "Clicks & Selects "
    ''' <summary>
    ''' Lays out the two child views for the selected mode. Unlisted tags such as 6 or 11 match no
    ''' Case, so both children keep their previous mode, layout, menus and enabled state.
    ''' </summary>
    Private Sub CbwCombo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            m_NumOfSlotRowsOld = PortSlot.NumberOfRows

            ' Empty text disables both views, sets both modes to None, clears their menus and
            ' returns before any value tag is looked up.
            If CbwCombo Is Nothing OrElse CbwCombo.Text = "" Then
                PortTu.SendToBack()
                PortSlot.BringToFront()
                PortSlot.Left = PortTu.Left
                PortSlot.Width = 95
                PortTu.CbwMode = CbwModesSdh.CbwMode_None
                Me.PortSlot.CbwMode = CbwModesSdh.CbwMode_None
                PortTu.ContextMenu = Nothing
                PortSlot.ContextMenu = Nothing
                PortTu.Enabled = False
                PortSlot.Enabled = False
                Return
            Else
                PortTu.ContextMenu = m_TuMenu
                ' Copies PortTu's TuOnSlot1 flag to PortSlot, passing isEdited False, so both
                ' views agree before the layout below reads PortTu.TuOnSlot1Set.
                If PortTu.TuOnSlot1Set <> Me.PortSlot.TuOnSlot1 Then
                    Me.PortSlot.SetTuOnSlot1(PortTu.TuOnSlot1Set, False)
                End If
            End If

            Dim Mode As Integer = -1
            ' ValueTag converts the displayed text to the integer mode code used by the Select
            ' Case. -1 remains only when there is no text, which the branch above has already
            ' handled.
            If CbwCombo IsNot Nothing AndAlso CbwCombo.Text <> "" Then Mode = CbwCombo.ValueTag(CbwCombo.Text)
            Select Case Mode
                ' Tags 0 and 1 produce the same disabled, mode-None layout as empty text.
                Case -1, 0, 1
                    PortTu.SendToBack()
                    PortSlot.BringToFront()
                    PortSlot.Left = PortTu.Left
                    PortSlot.Width = 95
                    PortTu.CbwMode = CbwModesSdh.CbwMode_None
                    Me.PortSlot.CbwMode = CbwModesSdh.CbwMode_None
                    PortTu.ContextMenu = Nothing
                    PortSlot.ContextMenu = Nothing
                    PortTu.Enabled = False
                    PortSlot.Enabled = False
                ' TU modes bring PortTu to the front at full width 95 and take PortSlot's menu
                ' away, leaving m_TuMenu on PortTu. These are the only branches that restore
                ' PortTu to width 95 after the split layout has narrowed it.
                Case 2
                    PortTu.Enabled = True
                    PortSlot.Enabled = True
                    PortTu.BringToFront()
                    PortSlot.SendToBack()
                    PortTu.Width = 95
                    PortTu.CbwMode = CbwModesSdh.CbwMode_Tu1
                    Me.PortSlot.CbwMode = CbwModesSdh.CbwMode_Tu1
                    PortSlot.ContextMenu = Nothing
                Case 3
                    PortTu.Enabled = True
                    PortSlot.Enabled = True
                    PortTu.BringToFront()
                    PortSlot.SendToBack()
                    PortTu.Width = 95
                    PortTu.CbwMode = CbwModesSdh.CbwMode_Tu5
                    Me.PortSlot.CbwMode = CbwModesSdh.CbwMode_Tu5
                    PortSlot.ContextMenu = Nothing
                ' Se modes put PortSlot in front, aligned with PortTu's left edge at width 95.
                ' They give it m_SlotMenu, not m_SpeMenu.
                Case 4
                    PortTu.Enabled = True
                    PortSlot.Enabled = True
                    PortTu.SendToBack()
                    PortSlot.BringToFront()
                    PortSlot.Left = PortTu.Left
                    PortSlot.Width = 95
                    PortTu.CbwMode = CbwModesSdh.CbwMode_Se1
                    Me.PortSlot.CbwMode = CbwModesSdh.CbwMode_Se1
                    PortSlot.ContextMenu = m_SlotMenu
                Case 5
                    PortTu.Enabled = True
                    PortSlot.Enabled = True
                    PortTu.SendToBack()
                    PortSlot.BringToFront()
                    PortSlot.Left = PortTu.Left
                    PortSlot.Width = 95
                    PortTu.CbwMode = CbwModesSdh.CbwMode_Se5
                    Me.PortSlot.CbwMode = CbwModesSdh.CbwMode_Se5
                    PortSlot.ContextMenu = m_SlotMenu
                Case 7
                    PortTu.Enabled = True
                    PortSlot.Enabled = True
                    PortTu.SendToBack()
                    PortSlot.BringToFront()
                    ' Split layout: PortSlot starts at 46 and is 49 wide, ending at 95 like the
                    ' full-width case, while PortTu shrinks to 48 so it shows beside the slot
                    ' view. Unlike the other branches, Left is fixed at 46 instead of following
                    ' PortTu.Left.
                    If PortTu.TuOnSlot1Set Then
                        PortSlot.Width = 49
                        PortSlot.Left = 46
                        PortTu.Width = 48
                    Else
                        PortSlot.Left = PortTu.Left
                        PortSlot.Width = 95
                    End If
                    PortTu.CbwMode = CbwModesSdh.CbwMode_Sv1
                    Me.PortSlot.CbwMode = CbwModesSdh.CbwMode_Sv1
                    PortSlot.ContextMenu = m_SlotMenu
                Case 8
                    PortTu.Enabled = True
                    PortSlot.Enabled = True
                    PortTu.SendToBack()
                    PortSlot.BringToFront()
                    If PortTu.TuOnSlot1Set Then
                        PortSlot.Width = 49
                        PortSlot.Left = 46
                        PortTu.Width = 48
                    Else
                        PortSlot.Left = PortTu.Left
                        PortSlot.Width = 95
                    End If
                    PortTu.CbwMode = CbwModesSdh.CbwMode_Sv5
                    Me.PortSlot.CbwMode = CbwModesSdh.CbwMode_Sv5
                    PortSlot.ContextMenu = m_SlotMenu
                Case 9
                    PortTu.Enabled = True
                    PortSlot.Enabled = True
                    PortTu.SendToBack()
                    PortSlot.BringToFront()
                    If PortTu.TuOnSlot1Set Then
                        PortSlot.Width = 49
                        PortSlot.Left = 46
                        PortTu.Width = 48
                    Else
                        PortSlot.Left = PortTu.Left
                        PortSlot.Width = 95
                    End If
                    PortTu.CbwMode = CbwModesSdh.CbwMode_SAps1
                    Me.PortSlot.CbwMode = CbwModesSdh.CbwMode_SAps1
                    PortSlot.ContextMenu = m_SlotMenu
                Case 10
                    PortTu.Enabled = True
                    PortSlot.Enabled = True
                    PortTu.SendToBack()
                    PortSlot.BringToFront()
                    If PortTu.TuOnSlot1Set Then
                        PortSlot.Width = 49
                        PortSlot.Left = 46
                        PortTu.Width = 48
                    Else
                        PortSlot.Left = PortTu.Left
                        PortSlot.Width = 95
                    End If
                    PortTu.CbwMode = CbwModesSdh.CbwMode_SAps5
                    Me.PortSlot.CbwMode = CbwModesSdh.CbwMode_SAps5
                    PortSlot.ContextMenu = m_SlotMenu
            End Select
        Catch ex As Exception
            ' The caller sees no exception, and any layout steps already applied before the
            ' failure stay in place.
            RaiseEvent PassError(ex, Me.Name & ".CbwCombo_TextChanged")
        End Try
    End Sub
#End Region

#Region "Database updates"

    ''' <summary>
    ''' Method called when Combobox value changed
    ''' </summary>
    ''' <param name="cb"></param>
    ''' <remarks></remarks>
    Private Sub CbwCombo_OnCbValueChanged(ByVal cb As valrevexComboBox) Handles CbwCombo.OnCbValueChanged
        Try
            ' An edited combo means the mode was changed, so every TU and slot not marked as
            ' pasted is released.
            If cb.IsEdited Then
                ' Hairpinned TUs are reported with Clear True whether or not they were pasted. An
                ' edited TU is restored before it is unassigned, and unlike the slot loop there is
                ' no Nothing check on PortTu.TU(x).
                For x As Integer = 0 To PortTu.NumberOfTus - 1 Step 1
                    Dim t As CTu = PortTu.TU(x)
                    If t.Hairpinned Then
                        RaiseEvent OnTuPortModeChanged(t.Port, t.Tu, True)
                    End If
                    If Not t.HasBeenPasted Then
                        If t.Edited Then
                            PortTu.RestoreTu(x)
                        End If
                        PortTu.UnassignTu(x)
                    End If
                Next

                For x As Integer = 0 To PortSlot.NumberOfSlots - 1 Step 1
                    Dim t As CSlotSdh = PortSlot.Slot(x)
                    ' Slot entries can be Nothing; they are skipped.
                    If t Is Nothing Then Continue For

                    ' Unlike TUs, a hairpinned slot is reported only when it was not pasted.
                    If t.Hairpinned AndAlso Not t.HasBeenPasted Then
                        RaiseEvent OnCbwSlotModeChanged(t.Port, t.Slot, True)
                    End If
                    ' A slot survives if either the slot itself or its slot type, looked up by
                    ' t.Index rather than the loop position, is marked as pasted.
                    If Not t.HasBeenPasted And Not PortSlot.SlotTypeIsPasted(CInt(t.Index)) Then
                        If t.Edited OrElse PortSlot.SlotTypeEdited(CInt(t.Index)) Then
                            PortSlot.RestoreSlot(x)
                        End If
                        PortSlot.UnassignSlot(x, True)
                    End If
                Next

                Dim Index As Integer = -1
                If CbwCombo IsNot Nothing AndAlso CbwCombo.Text <> "" Then Index = CbwCombo.ValueTag(CbwCombo.Text)
                ' Tags 1, 4 and 5 clear TuOnSlot1Set and tags 2 and 3 set it. Every other tag,
                ' including -1 and 7 to 10, restores the earlier value only when it was True
                ' before and is False now.
                Select Case Index
                    Case 1, 4, 5
                        PortTu.TuOnSlot1Set = False
                    Case 2, 3
                        PortTu.TuOnSlot1Set = True
                    Case Else
                        If PortTu.TuOnSlot1SetPrev And Not PortTu.TuOnSlot1Set Then
                            PortTu.TuOnSlot1SetRestore()
                        End If
                End Select
            Else
                ' Not edited: the combo has gone back to its saved value, so TuOnSlot1 and any
                ' edited TUs and slots are rolled back.
                PortTu.TuOnSlot1SetRestore()
                If PortTu.IsEdited Then
                    For x As Integer = 0 To PortTu.NumberOfTus - 1 Step 1
                        Dim t As CTu = PortTu.TU(x)
                        If t.Edited Then
                            ' Edited hairpinned TUs are reported before Restore. After Restore,
                            ' every hairpinned TU is reported again, so one that is hairpinned
                            ' both before and after gets two False notifications.
                            If t.Hairpinned Then
                                RaiseEvent OnTuPortModeChanged(t.Port, t.Tu, False)
                            End If
                        End If
                    Next
                    PortTu.Restore()
                    For x As Integer = 0 To PortTu.NumberOfTus - 1 Step 1
                        Dim t As CTu = PortTu.TU(x)
                        If t.Hairpinned Then
                            RaiseEvent OnTuPortModeChanged(t.Port, t.Tu, False)
                        End If
                    Next
                End If

                If PortSlot.IsEdited Then
                    For x As Integer = 0 To PortSlot.NumberOfSlots - 1 Step 1
                        Dim t As CSlotSdh = PortSlot.Slot(x)
                        If t.Edited Then
                            If t.Hairpinned Then
                                RaiseEvent OnCbwSlotModeChanged(t.Port, t.Slot, False)
                            End If
                        End If
                    Next

                    PortSlot.Restore()

                    ' After the slot restore, each assigned slot reports its Vc4 and Tug3 with the
                    ' port index taken from PortSlot, and each hairpinned slot is reported with
                    ' Clear False.
                    For x As Integer = 0 To PortSlot.NumberOfSlots - 1 Step 1
                        Dim t As CSlotSdh = PortSlot.Slot(x)
                        If t.Assigned Then
                            RaiseEvent OnCbwSlotRestored(PortSlot.valrevexPortIndex, t.Vc4, t.Tug3, False)
                        End If
                        If t.Hairpinned Then
                            RaiseEvent OnCbwSlotModeChanged(t.Port, t.Slot, False)
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".CbwCombo_OnCbValueChanged")
        End Try
    End Sub

    ''' <summary>
    ''' When PortTu's TuOnSlot1 flag changes, this pushes it into PortSlot and reruns the layout, so
    ''' modes 7 to 10 switch between the split and full-width arrangement.
    ''' </summary>
    Private Sub PortVT_TuOnSlot1Changed(ByVal newVal As Boolean, ByVal isEdited As Boolean) Handles PortTu.TuOnSlot1Changed
        Try
            Me.PortSlot.SetTuOnSlot1(newVal, isEdited)
            CbwCombo_TextChanged(Nothing, Nothing)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".PortTu_TuOnSlot1Changed")
        End Try
    End Sub
#End Region

End Class

#End Region
