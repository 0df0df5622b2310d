''' <summary>
''' Provides a Windows Forms user control for editing connections on six ports: each port has a TU
''' column (X and A to E), and ports A to E also have a slot column. All of these are reached
''' through three index-aligned arrays that the constructor fills. Right-clicking a column opens
''' cmPort or cmSlotConfig, whose Popup handlers build nested VC-4, TUG-3, TU, AUG-4 or port
''' submenus on demand by cloning designer template items, and enable each entry from column state,
''' m_Vc4Type and the shared CParentInfo. Click handlers find the right-clicked column through
''' SourceControl and the row through ClickedRow, release any hairpin partner, unassign the affected
''' rows and assign the new connection, writing both ends for hairpins. Events from the child
''' columns and CBW port controls are routed back to clear or restore matching rows, edits surface
''' as CommittedChange, and handlers report their own exceptions through PassError.
''' </summary>
Public Class TsiSTM16
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Shared configuration object that the ParentInfo setter hands to all six port controls.
    ''' SetAvailableTug and CBW_Vc4_Popup read it through GetSTSBulk with a flat TUG-3 index of vc4
    ''' * 3 + tug.
    ''' </summary>
    Private m_ParentInfo As CParentInfo

    ''' <summary>
    ''' Raised from the catch block of each handler with the exception and a context string made of
    ''' the control's Name plus a method tag, so failures inside menu and event callbacks reach the
    ''' host instead of propagating.
    ''' </summary>
    Public Event PassError(ByVal ex As Exception, ByVal Comment As String)
    ''' <summary>
    ''' Raised only from OnTSIEdited, and only with True, when a TU or slot column reports an edit.
    ''' </summary>
    Public Event CommittedChange(ByVal IsEdited As Boolean)

    ''' <summary>
    ''' Six entries, indexed by valrevexPortIndex (X = 0, A to E = 1 to 5). Entry 0 of the slot and
    ''' CBW arrays stays Nothing because Port X has no slot column, so loops over those two start at
    ''' 1.
    ''' </summary>
    Private PortTuColumns(5) As valrevexTuPortStm16
    Private PortSlotColumns(5) As valrevexSlotStm16
    ''' <summary>
    ''' The constructor fills these from the same five CBW port controls: for n from 1 to 5,
    ''' PortTuColumns(n) is CbwPorts(n).PortTu and PortSlotColumns(n) is CbwPorts(n).PortSlot, so
    ''' one index names one port across all three arrays.
    ''' </summary>
    Private CbwPorts(5) As CBWPortStm16
    ''' <summary>
    ''' One entry per flat VC-4 index 0 to 15, where AUG-4 number a (0 to 3) owns entries a * 4 to a
    ''' * 4 + 3. Written by SetVc4TypeIsTug3 and zeroed by ResetInfo. SetAvailableTug,
    ''' ConnectCbwSlot_Popup and CbwAug4_Popup compare entries with 2 and 3 to decide which template
    ''' item to clone and which VC-4 entries to enable.
    ''' </summary>
    Private m_Vc4Type(15) As Integer

    ''' <summary>
    ''' Wires the child controls together. The arrays must be filled first, because the loops below
    ''' read them to attach cmPort and the event handlers. The Popup and Click handlers added at the
    ''' end go on designer template items. The popup routines copy those templates with CloneMenu,
    ''' and in Windows Forms a clone carries the event handlers its source had when it was cloned.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()

        CbwPorts(1) = Me.PortA
        CbwPorts(2) = Me.PortB
        CbwPorts(3) = Me.PortC
        CbwPorts(4) = Me.PortD
        CbwPorts(5) = Me.PortE

        PortTuColumns(0) = Me.PortX
        PortTuColumns(1) = Me.PortA.PortTu
        PortTuColumns(2) = Me.PortB.PortTu
        PortTuColumns(3) = Me.PortC.PortTu
        PortTuColumns(4) = Me.PortD.PortTu
        PortTuColumns(5) = Me.PortE.PortTu

        PortSlotColumns(1) = Me.PortA.PortSlot
        PortSlotColumns(2) = Me.PortB.PortSlot
        PortSlotColumns(3) = Me.PortC.PortSlot
        PortSlotColumns(4) = Me.PortD.PortSlot
        PortSlotColumns(5) = Me.PortE.PortSlot

        ' PortX is not part of CbwPorts, so it gets cmPort here directly; the loop below assigns
        ' it again through PortTuColumns(0).
        Me.PortX.ContextMenu = Me.cmPort

        Dim ptuCol As valrevexTuPortStm16
        Dim portIndex As Integer

        ' PortTuColumns(0) is PortX, so this loop covers all six TU columns. Every one of them
        ' shares cmPort and reports edits to OnTSIEdited.
        For Each ptuCol In Me.PortTuColumns
            ptuCol.ContextMenu = Me.cmPort
            AddHandler ptuCol.OnEdited, New IsEditedHandler(AddressOf OnTSIEdited)
        Next

        ' Starts at 1 because entry 0 of CbwPorts and of PortSlotColumns is Nothing. Port X has
        ' only a TU column, which the loop above already hooked.
        For portIndex = 1 To Me.CbwPorts.GetUpperBound(0)
            AddHandler Me.CbwPorts(portIndex).OnCbwSlotModeChanged, New CBWPortStm16.OnCbwSlotModeChangedEventHandler(AddressOf Me.CbwSlotModeChanged)
            AddHandler Me.CbwPorts(portIndex).OnCbwSlotRestored, New CBWPortStm16.OnCbwSlotRestoredEventHandler(AddressOf Me.CbwSlotRestored)
            AddHandler Me.CbwPorts(portIndex).OnTuPortModeChanged, New CBWPortStm16.OnTuPortModeChangedEventHandler(AddressOf tuPortModeChanged)

            AddHandler PortSlotColumns(portIndex).OnEdited, New IsEditedHandler(AddressOf OnTSIEdited)
        Next

        ' CbwAug4_1, CBW_Vc4 and CBW_Port are never shown directly. ConnectCbwSlot_Popup,
        ' CbwAug4_Popup and HairpinCBW_Popup clone them, and each clone's Popup handler then fills
        ' the clone's own submenu.
        AddHandler Me.CbwAug4_1.Popup, AddressOf CbwAug4_Popup
        AddHandler Me.CBW_Vc4.Popup, AddressOf CBW_Vc4_Popup
        AddHandler Me.CBW_Port.Popup, AddressOf CBW_Port_Popup

        ' Leaf templates: clones of CbwAug4_1a, CBW_Vc4a and CBW_Tug3 become the clickable AUG-4,
        ' VC-4 and TUG-3 entries of the slot Connect menu, each already carrying its Click
        ' handler.
        AddHandler Me.CbwAug4_1a.Click, AddressOf Cbw_Aug4_Click
        AddHandler Me.CBW_Vc4a.Click, AddressOf CBW_Vc4a_Click
        AddHandler Me.CBW_Tug3.Click, AddressOf CBW_Tug3_Click
    End Sub

    ''' <summary>
    ''' Write-only. The value is kept for this control's own GetSTSBulk lookups and pushed to PortX
    ''' and the five CBW port controls, so all of them share one object.
    ''' </summary>
    Public WriteOnly Property ParentInfo() As CParentInfo
        Set(ByVal Value As CParentInfo)
            m_ParentInfo = Value
            Me.PortX.ParentInfo = m_ParentInfo
            Me.PortA.ParentInfo = m_ParentInfo
            Me.PortB.ParentInfo = m_ParentInfo
            Me.PortC.ParentInfo = m_ParentInfo
            Me.PortD.ParentInfo = m_ParentInfo
            Me.PortE.ParentInfo = m_ParentInfo
        End Set
    End Property

    ''' <summary>
    ''' Refreshes the six TU columns and then the five slot columns. The first exception stops the
    ''' remaining refreshes and is reported through PassError rather than thrown.
    ''' </summary>
    Public Sub RefreshPortView()
        Try
            Dim ptuCol As valrevexTuPortStm16
            Dim i As Integer

            For Each ptuCol In Me.PortTuColumns
                ptuCol.RefreshView()
            Next

            For i = 1 To Me.PortSlotColumns.GetUpperBound(0)
                PortSlotColumns(i).RefreshView()
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".RefreshPortView")
        End Try
    End Sub

    ''' <summary>
    ''' Resets the ParentInfo seen by each TU column and each slot column, skipping columns that
    ''' have none. It then zeroes m_Vc4Type, so every VC-4 entry reads 0 until SetVc4TypeIsTug3 runs
    ''' again. Unlike the handlers, this method does not catch exceptions.
    ''' </summary>
    Public Sub ResetInfo()
        Dim ptuCol As valrevexTuPortStm16

        For Each ptuCol In Me.PortTuColumns
            If Not ptuCol.ParentInfo Is Nothing Then
                ptuCol.ParentInfo.Reset()
            End If
        Next

        For i As Integer = 1 To PortSlotColumns.GetUpperBound(0)
            If Not Me.PortSlotColumns(i).ParentInfo Is Nothing Then
                Me.PortSlotColumns(i).ParentInfo.Reset()
            End If
        Next

        If Not m_Vc4Type Is Nothing Then
            Array.Clear(Me.m_Vc4Type, 0, Me.m_Vc4Type.Length)
        End If
    End Sub

    ''' <summary>
    ''' The setter writes the same value to all six TU columns, so the getter reads it back from
    ''' PortX alone.
    ''' </summary>
    <System.ComponentModel.Category("_VistaNET"), _
       System.ComponentModel.Description("The subscription group index for VTPort datapoint"), _
       System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexTuPortGrpIndex() As Integer
        Get
            Return Me.PortTuColumns(0).valrevexGrpIndex
        End Get
        Set(ByVal Value As Integer)
            Dim ptuCol As valrevexTuPortStm16

            For Each ptuCol In Me.PortTuColumns
                ptuCol.valrevexGrpIndex = Value
            Next
        End Set
    End Property

    ''' <summary>
    ''' The getter reads slot column 1 (port A) because entry 0 of PortSlotColumns is Nothing; the
    ''' setter writes columns 1 to 5.
    ''' </summary>
    <System.ComponentModel.Category("_VistaNET"), _
       System.ComponentModel.Description("The subscription group index for Slot datapoint"), _
       System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexSlotGrpIndex() As Integer
        Get
            Return Me.PortSlotColumns(1).valrevexGrpIndex
        End Get
        Set(ByVal Value As Integer)
            Dim i As Integer

            For i = 1 To Me.PortSlotColumns.GetUpperBound(0)
                Me.PortSlotColumns(i).valrevexGrpIndex = Value
            Next
        End Set
    End Property

    ''' <summary>
    ''' Applies to the mode combo of each of the five CBW port controls; the getter reads port A's
    ''' combo.
    ''' </summary>
    <System.ComponentModel.Category("_VistaNET"), _
       System.ComponentModel.Description("The subscription group index for CbwModesSdh datapoint"), _
       System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexCbwModeGrpIndex() As Integer
        Get
            Return Me.CbwPorts(1).CbwCombo.valrevexGrpIndex
        End Get
        Set(ByVal Value As Integer)
            Dim i As Integer

            For i = 1 To Me.CbwPorts.GetUpperBound(0)
                Me.CbwPorts(i).CbwCombo.valrevexGrpIndex = Value
            Next
        End Set
    End Property

    ''' <summary>
    ''' Only the TU columns carry a configuration tab. The setter writes all six, PortX included,
    ''' and the getter reads PortX.
    ''' </summary>
    <System.ComponentModel.Category("_VistaNET"), _
       System.ComponentModel.Description("Identifies the location of the configuration image - Main or Backup"), _
       System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexConfigTab() As valrevexTuPortStm16.ConfigTabs
        Get
            Return Me.PortTuColumns(0).ConfigTab
        End Get
        Set(ByVal Value As valrevexTuPortStm16.ConfigTabs)
            For i As Integer = 0 To PortTuColumns.GetUpperBound(0)
                Me.PortTuColumns(i).ConfigTab = Value
            Next
        End Set
    End Property

    ''' <summary>
    ''' Records the type of one VC-4 and forwards it to every slot column and TU column. An index
    ''' outside 0 to 15 returns without changing anything. Example: SetVc4TypeIsTug3(5, 2) sets
    ''' m_Vc4Type(5) = 2, which CbwAug4_Popup sees at offset 1 under AUG-4 #2, since 5 = 1 * 4 + 1.
    ''' </summary>
    Public Sub SetVc4TypeIsTug3(ByVal Vc4Index As Integer, ByVal Vc4Type As Integer)
        Try
            If Vc4Index < 0 OrElse Vc4Index > 15 Then Exit Sub
            Me.m_Vc4Type(Vc4Index) = Vc4Type

            For i As Integer = 1 To Me.PortSlotColumns.GetUpperBound(0)
                Me.PortSlotColumns(i).SetVc4Type(Vc4Index, Vc4Type)
            Next

            For i As Integer = 0 To Me.PortTuColumns.GetUpperBound(0)
                Me.PortTuColumns(i).SetVc4Type(Vc4Index, Vc4Type)
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".SetVc4TypeIsTug3")
        End Try
    End Sub

    ''' <summary>
    ''' Prepares the TU column context menu for the right-clicked column and the row under the
    ''' mouse. The single-TU commands are always enabled. Whole-port Connect and Hairpin are enabled
    ''' only while the port is in NotUsedDropState. Example: right-clicking row 7 labels the first
    ''' item "Clear " + vtPortName + ",1,7". The TU items use the GetCbwLetter form with False, and
    ''' the port items use the form with True.
    ''' </summary>
    Private Sub cmPort_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmPort.Popup
        Try
            Dim PortName As String
            Dim vtPortName As String
            ' All six TU columns share cmPort, so SourceControl tells which one was right-clicked.
            Dim pPort As valrevexTuPortStm16 = CType(Me.cmPort.SourceControl, valrevexTuPortStm16)
            Dim clickRow As Integer = pPort.ClickedRow
            Dim bEnabled As Boolean

            PortName = PortSlotColumnSdh.GetCbwLetter(pPort.valrevexPortIndex, True)
            vtPortName = PortSlotColumnSdh.GetCbwLetter(pPort.valrevexPortIndex, False)
            bEnabled = pPort.State = DropPortState.NotUsedDropState

            Me.ClearTu.Text = "Clear " + vtPortName + ",1," + CStr(clickRow)
            Me.ClearTu.Enabled = True

            Me.ConnectTu.Text = "Connect " + vtPortName + ",1," + CStr(clickRow) + " to"
            Me.ConnectTu.Enabled = True

            Me.HpTu.Text = "Hairpin " + vtPortName + ",1," + CStr(clickRow) + " to"
            Me.HpTu.Enabled = True

            Me.ClearPort.Text = "Clear " + PortName
            Me.ClearPort.Enabled = True

            Me.ConnectPort.Text = "Connect " + PortName + " to"
            Me.ConnectPort.Enabled = bEnabled

            Me.HpPort.Text = "Hairpin " + PortName + " to"
            Me.HpPort.Enabled = bEnabled
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Popup")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the nested Connect TU submenu once and afterwards only refreshes enablement. The test
    ''' relies on ConnectTu holding a single designer child before the first popup. After the build
    ''' it holds four VC-4 entries, so Count &gt; 1 skips straight to SetAvailableTug.
    ''' </summary>
    Private Sub ConnectTu_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectTu.Popup
        Try
            If Me.ConnectTu.MenuItems.Count > 1 Then
                SetAvailableTug(Me.ConnectTu)
            Else
                ' Turns Vc4_1 into three TUG-3 entries. ConnectTu_Click is attached to the TU
                ' items of the first child at this point, before Tug3_1 is cloned at i = 1 and 2.
                ' Attaching before cloning matters, because a clone only copies the handlers
                ' present when it is made.
                If Me.Vc4_1.MenuItems.Count <= 1 Then
                    Dim tugMenu As System.Windows.Forms.MenuItem
                    For Each tugMenu In Me.Vc4_1.MenuItems(0).MenuItems
                        AddHandler tugMenu.Click, AddressOf ConnectTu_Click
                    Next

                    Dim i As Integer
                    For i = 0 To 2
                        If i > 0 Then
                            Me.Vc4_1.MenuItems.Add(Me.Tug3_1.CloneMenu)
                        End If
                        Me.Vc4_1.MenuItems(i).Text = "TUG-3 #" + CStr(i + 1)
                    Next
                End If

                ' Vc4_1 is cloned only after its TUG-3 children exist, so each of the four VC-4
                ' entries carries all three TUG-3 entries and their TU items. The Index at each
                ' menu level is what ConnectTu_Click turns into the VC-4, TUG-3 and TU numbers.
                Dim vc4Index As Integer
                For vc4Index = 0 To 3
                    If vc4Index > 0 Then
                        Me.ConnectTu.MenuItems.Add(Me.Vc4_1.CloneMenu)
                    End If
                    Me.ConnectTu.MenuItems(vc4Index).Text = "VC-4 #" + CStr(vc4Index + 1)
                Next
                SetAvailableTug(Me.ConnectTu)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".ConnectTu_Popup")
        End Try
    End Sub

    ''' <summary>
    ''' Same one-time build as ConnectTu_Popup, one level shallower. Here the TUG-3 entries are the
    ''' clickable leaves, and the whole port is connected to the chosen TUG-3.
    ''' </summary>
    Private Sub ConnectPort_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectPort.Popup
        Try
            If Me.ConnectPort.MenuItems.Count > 1 Then
                SetAvailableTug(Me.ConnectPort)
            Else
                Dim i As Integer
                ' ConnectPort_Click is attached to entry 0 at i = 0, before the Tug3 clones are
                ' added at i = 1 and 2.
                If Me.Vc4.MenuItems.Count <= 1 Then
                    For i = 0 To 2
                        If i > 0 Then
                            Me.Vc4.MenuItems.Add(Me.Tug3.CloneMenu)
                        End If
                        Me.Vc4.MenuItems(i).Text = "TUG-3 #" + CStr(i + 1)
                        If i = 0 Then
                            AddHandler Me.Vc4.MenuItems(i).Click, AddressOf ConnectPort_Click
                        End If
                    Next
                End If

                For i = 0 To 3
                    If i > 0 Then
                        Me.ConnectPort.MenuItems.Add(Me.Vc4.CloneMenu)
                    End If
                    Me.ConnectPort.MenuItems(i).Text = "VC-4 #" + CStr(i + 1)
                Next
                SetAvailableTug(Me.ConnectPort)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".ConnectPort_Popup")
        End Try
    End Sub

    ''' <summary>
    ''' Enables the 4 x 3 grid of VC-4 and TUG-3 entries in a Connect menu and, for ConnectTu, the
    ''' 21 TU items under each TUG-3. A VC-4 is enabled only when m_Vc4Type(0) is not 3 and its own
    ''' entry is below 2. The counter i is the flat TUG-3 index vc4Index * 3 + tugIndex that is
    ''' passed to GetSTSBulk. Example: VC-4 #3, TUG-3 #2 gives i = 2 * 3 + 1 = 7.
    ''' </summary>
    Private Sub SetAvailableTug(ByVal menu As System.Windows.Forms.MenuItem)
        Try
            Dim vc4Menu As MenuItem
            Dim tugMenu As MenuItem
            Dim i, vc4Index, tugIndex As Integer
            Dim bTugOk As Boolean
            ' One flag per TU item, 21 in all. The flags are cleared for each TUG-3 and then
            ' filled by TusUsedForTug for each TU column in turn, so they accumulate across all
            ' six columns.
            Dim bTuUsed(20) As Boolean
            Dim ptuCol As valrevexTuPortStm16
            Dim result As SetResult
            Dim tuMenu As MenuItem

            i = 0
            vc4Index = 0
            Do
                vc4Menu = menu.MenuItems(vc4Index)
                ' The Else branch below still advances i by three for a disabled VC-4; without it,
                ' later VC-4s would query GetSTSBulk at the wrong flat index.
                vc4Menu.Enabled = Not (m_Vc4Type(0) = 3) And m_Vc4Type(vc4Index) < 2
                If vc4Menu.Enabled Then
                    tugIndex = 0
                    Do
                        tugMenu = vc4Menu.MenuItems(tugIndex)
                        ' Here a true GetSTSBulk result disables the TUG-3 entry. CBW_Vc4_Popup
                        ' uses the same call with the opposite sense.
                        tugMenu.Enabled = Not m_ParentInfo.GetSTSBulk(i)
                        If tugMenu.Enabled Then
                            ' IsParent separates the two callers. ConnectTu's TUG-3 entries have
                            ' TU children, while ConnectPort's are leaves. A leaf is disabled as
                            ' soon as any TU column reports the TUG-3 as used; a parent is checked
                            ' TU by TU.
                            bTugOk = tugMenu.IsParent
                            System.Array.Clear(bTuUsed, 0, bTuUsed.Length)
                            For Each ptuCol In Me.PortTuColumns
                                If bTugOk = False Then
                                    If ptuCol.TugUsed(vc4Index, tugIndex) = True Then
                                        tugMenu.Enabled = False
                                        Exit For
                                    End If
                                Else
                                    result = ptuCol.TusUsedForTug(vc4Index, tugIndex, bTuUsed)
                                    ' A TUGAlreadySet result from any column disables every TU
                                    ' item of this TUG-3 and skips the per-TU pass below. The
                                    ' TUG-3 entry itself stays enabled.
                                    If result = SetResult.TUGAlreadySet Then
                                        For Each tuMenu In tugMenu.MenuItems
                                            tuMenu.Enabled = False
                                        Next

                                        bTugOk = False
                                        Exit For
                                    End If
                                End If
                            Next

                            If bTugOk Then
                                ' Covers indices 0 to 20, so the TUG-3 entry must have at least 21
                                ' TU children. With fewer, the exception ends the whole walk in
                                ' PassError, and the remaining entries keep their previous state.
                                For tuMenuIndex As Integer = 0 To bTuUsed.GetUpperBound(0)
                                    tugMenu.MenuItems(tuMenuIndex).Enabled = Not bTuUsed(tuMenuIndex)
                                Next
                            End If
                        End If

                        i += 1
                        tugIndex += 1
                    Loop Until tugIndex > 2
                Else
                    For tugIndex = 0 To 2
                        i += 1
                    Next
                End If
                vc4Index += 1
            Loop Until vc4Index > 3
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".SetAvailableTug")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the TU Hairpin menu once; after that the menu holds six port entries and only
    ''' SetAvailablePorts runs. HpTu_Click is attached to the TU items of the existing first entry,
    ''' then five hp1 clones are added for ports A to E and labelled with their letters.
    ''' </summary>
    Private Sub HpVT_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles HpTu.Popup
        Try
            If Me.HpTu.MenuItems.Count > 1 Then
                SetAvailablePorts(Me.HpTu, True)
            Else
                Dim tugMenu As System.Windows.Forms.MenuItem
                For Each tugMenu In Me.HpTu.MenuItems(0).MenuItems
                    AddHandler tugMenu.Click, AddressOf HpTu_Click
                Next

                ' Entries are added in port order, so the entry Index equals valrevexPortIndex.
                ' SetAvailablePorts and HpTu_Click rely on this.
                For i As Integer = 1 To 5
                    Me.HpTu.MenuItems.Add(Me.hp1.CloneMenu)
                    Me.HpTu.MenuItems(i).Text = PortSlotColumn.GetCbwLetter(i, True)
                Next

                SetAvailablePorts(Me.HpTu, True)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".HpTu_Popup")
        End Try
    End Sub

    ''' <summary>
    ''' Unlike HpVT_Popup, this checks the build condition first and then always refreshes.
    ''' HpPort_Click is attached to each entry present before the build (at most one), then five HpX
    ''' clones are added for indices 1 to 5, so entry Index again equals the port index.
    ''' </summary>
    Private Sub HpPort_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles HpPort.Popup
        Try
            If Me.HpPort.MenuItems.Count <= 1 Then
                Dim tugMenu As System.Windows.Forms.MenuItem
                For Each tugMenu In Me.HpPort.MenuItems
                    AddHandler tugMenu.Click, AddressOf HpPort_Click
                Next

                For i As Integer = 1 To 5
                    Me.HpPort.MenuItems.Add(Me.HpX.CloneMenu)
                    Me.HpPort.MenuItems(i).Text = PortSlotColumn.GetCbwLetter(i, True)
                Next
            End If

            SetAvailablePorts(Me.HpPort, False)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".HpPort_Popup")
        End Try
    End Sub

    ''' <summary>
    ''' Enables the hairpin targets in a menu whose entry i stands for port i, so the menu must
    ''' already hold six entries. A target is refused if it is the right-clicked port itself, if its
    ''' CBW mode is Undefined, Aug4_4c or AugN_4c, or if TuOnSlot1Set is false while its mode falls
    ''' in the AugN1x1to4 to SlotN1x1to12 range. Otherwise a whole-port hairpin (CheckTus False)
    ''' needs NotUsedDropState. A TU hairpin also accepts TU12DropState, and then enables each TU
    ''' child whose target TU is unassigned.
    ''' </summary>
    Private Sub SetAvailablePorts(ByVal menu As System.Windows.Forms.MenuItem, ByVal CheckTus As Boolean)
        Try
            Dim pTuPort As valrevexTuPortStm16 = CType(menu.GetContextMenu.SourceControl, valrevexTuPortStm16)
            Dim i, tuIndex As Integer

            ' The third branch's mode test compares enum values with >= and <=. It therefore
            ' depends on the declared order of CbwModesSdh, and every mode declared between
            ' AugN1x1to4 and SlotN1x1to12 is included as well.
            For i = 0 To Me.PortTuColumns.GetUpperBound(0)
                If pTuPort.valrevexPortIndex = i Then
                    menu.MenuItems(i).Enabled = False
                ElseIf Me.PortTuColumns(i).CbwMode = CbwModesSdh.Undefined OrElse _
                   Me.PortTuColumns(i).CbwMode = CbwModesSdh.Aug4_4c OrElse _
                   Me.PortTuColumns(i).CbwMode = CbwModesSdh.AugN_4c Then
                    menu.MenuItems(i).Enabled = False
                ElseIf Me.PortTuColumns(i).TuOnSlot1Set = False AndAlso _
                   ((Me.PortTuColumns(i).CbwMode >= CbwModesSdh.AugN1x1to4) And _
                   (Me.PortTuColumns(i).CbwMode <= CbwModesSdh.SlotN1x1to12)) Then
                    menu.MenuItems(i).Enabled = False
                Else
                    If CheckTus = False Then
                        menu.MenuItems(i).Enabled = Me.PortTuColumns(i).State = DropPortState.NotUsedDropState
                    Else
                        menu.MenuItems(i).Enabled = (Me.PortTuColumns(i).State = DropPortState.NotUsedDropState) Or _
                                                   (Me.PortTuColumns(i).State = DropPortState.TU12DropState)
                        If menu.MenuItems(i).Enabled Then
                            For tuIndex = 0 To CInt(menu.MenuItems(i).MenuItems.Count - 1)
                                menu.MenuItems(i).MenuItems(tuIndex).Enabled = Not Me.PortTuColumns(i).TU(tuIndex).Assigned
                            Next
                        End If
                    End If
                End If
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".SetAvailablePorts")
        End Try
    End Sub

    ''' <summary>
    ''' Prepares the slot column context menu for the right-clicked slot. slotIndex is the 0-based
    ''' slot and slotNum the 1-based label, so clicking the fourth row gives slotIndex 3 and the
    ''' text "Slot 4".
    ''' </summary>
    Private Sub cmSlotConfig_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmSlotConfig.Popup
        Try
            Dim portLetter As String
            Dim pSlotPort As valrevexSlotStm16 = CType(Me.cmSlotConfig.SourceControl, valrevexSlotStm16)
            Dim slotIndex As Integer
            Dim slotNum As Integer
            Dim bEnableConnect As Boolean

            portLetter = PortSlotColumn.GetCbwLetter(pSlotPort.valrevexPortIndex, True)
            slotIndex = pSlotPort.ClickedRow - 1
            slotNum = pSlotPort.ClickedRow

            ' Clear, Connect and Hairpin are refused only when the first slot is Tug3AsTU. Both
            ' operands of Or are evaluated, so Slot(slotIndex) is read for every row and must
            ' return an object.
            bEnableConnect = (slotIndex > 0) Or (Not pSlotPort.Slot(slotIndex).SlotType = SlotTypesSdh.Tug3AsTU)

            Me.ClearCbwPort.Text = "Clear " + portLetter
            Me.ClearCbwPort.Enabled = bEnableConnect

            ' Disabling StructureCBW in this branch also sends the block further down to its Else
            ' branch, which unchecks both Part of VC-4 items.
            If pSlotPort.CbwMode = CbwModesSdh.Aug4_4c OrElse _
               pSlotPort.CbwMode = CbwModesSdh.AugN_4c Then
                'a TUG-3 port (ie: the CBW isn't structured)

                Me.StructureCBW.Visible = False
                Me.StructureCBW.Enabled = False
                Me.ClearCbwSlot.Visible = False
                Me.ClearCbwSlot.Enabled = False
                Me.sep4.Visible = False
            Else
                Me.StructureCBW.Visible = True
                ' Structure is offered only at the first slot of each group of three: slotIndex 0,
                ' 3, 6, 9 and so on.
                Me.StructureCBW.Enabled = (slotIndex Mod 3) = 0
                Me.StructureCBW.Text = portLetter + ", Slot " + CStr(slotNum) + " Structure"

                Me.sep4.Visible = True
                Me.ClearCbwSlot.Visible = True
                Me.ClearCbwSlot.Text = "Clear " + portLetter + " Slot " + CStr(slotNum)
                Me.ClearCbwSlot.Enabled = bEnableConnect
            End If

            ' Marks the current slot type and enables the allowed types. This block runs only when
            ' slotIndex Mod 3 = 0, so Tug3Bulk is always enabled here. Tug3TU is enabled only at
            ' the first slot. Part of VC-4 is enabled everywhere except slotIndex 3 in AugN1x1to4
            ' mode. Example: slotIndex 3 gives "Part of VC-4 (with slots 5 to 6)", naming the two
            ' slots that would join slot 4.
            If Me.StructureCBW.Enabled = True Then
                Me.Tug3TU.Checked = (pSlotPort.Slot(slotIndex).SlotType = SlotTypesSdh.Tug3AsTU)
                Me.Tug3TU.Enabled = (slotIndex = 0)
                Me.Tug3Bulk.Checked = (pSlotPort.Slot(slotIndex).SlotType = SlotTypesSdh.Tug3AsBulk)
                Me.Tug3Bulk.Enabled = (slotIndex Mod 3 = 0)
                Me.PartOfVc4.Checked = (pSlotPort.Slot(slotIndex).SlotType = SlotTypesSdh.Part_Of_Vc4)
                Me.PartOfVc4.Enabled = (slotIndex Mod 3 = 0) AndAlso _
                   Not ((slotIndex = 3) And (pSlotPort.CbwMode = CbwModesSdh.AugN1x1to4))
                Me.PartOfVc4.Text = "Part of VC-4 (with slots " + CStr(slotIndex + 2) + " to " + CStr(slotIndex + 3) + ")"
                Me.PartOfVc4_4c.Checked = (pSlotPort.Slot(slotIndex).SlotType = SlotTypesSdh.Part_Of_Vc4_4c)

                ' VC-4-4c needs a slot at a multiple of 12 and a mode of AugN1And1And4 or
                ' SlotN1x1to12. At slotIndex 0 the label reads "with slots 2 to 12".
                Me.PartOfVc4_4c.Enabled = (slotIndex Mod 12 = 0) AndAlso _
                   ((pSlotPort.CbwMode = CbwModesSdh.AugN1And1And4) Or (pSlotPort.CbwMode = CbwModesSdh.SlotN1x1to12))

                Me.PartOfVc4_4c.Text = "Part of VC-4-4c (with slots " + CStr(slotIndex + 2) + " to " + CStr(slotIndex + 12) + ")"
            Else
                Me.PartOfVc4.Checked = False
                Me.PartOfVc4_4c.Checked = False
            End If

            ' The Connect and Hairpin labels span the whole group the slot belongs to: twelve
            ' slots for VC-4-4c, three for VC-4, otherwise one. Example: slotNum 4 checked as Part
            ' of VC-4 reads "Slots 4-6".
            If Me.PartOfVc4_4c.Checked Then
                Me.ConnectCBW.Text = "Connect " + portLetter + ", Slots " + CStr(slotNum) + "-" + CStr(slotNum + 11) + " to"
                Me.HairpinCBW.Text = "Hairpin " + portLetter + ", Slots " + CStr(slotNum) + "-" + CStr(slotNum + 11) + " to"
            ElseIf Me.PartOfVc4.Checked Then
                Me.ConnectCBW.Text = "Connect " + portLetter + ", Slots " + CStr(slotNum) + "-" + CStr(slotNum + 2) + " to"
                Me.HairpinCBW.Text = "Hairpin " + portLetter + ", Slots " + CStr(slotNum) + "-" + CStr(slotNum + 2) + " to"
            Else
                Me.ConnectCBW.Text = "Connect " + portLetter + ", Slot " + CStr(slotNum) + " to"
                Me.HairpinCBW.Text = "Hairpin " + portLetter + ", Slot " + CStr(slotNum) + " to"
            End If

            Me.ConnectCBW.Enabled = bEnableConnect
            ' Hairpin is further limited to the first twelve slots, which matches the slotIndex <
            ' 12 bound that HasMatchingSlots and CBW_Port_Popup apply on the far side.
            Me.HairpinCBW.Enabled = bEnableConnect And (slotIndex < 12)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".cmSlotConfig_Popup")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the four AUG-4 entries on every popup. Clearing first keeps entries from piling up
    ''' and keeps MenuItems(augIndex) equal to the entry just added.
    ''' </summary>
    Private Sub ConnectCbwSlot_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectCBW.Popup
        Try
            Dim cMenu As System.Windows.Forms.MenuItem = CType(sender, System.Windows.Forms.MenuItem)
            Dim pMenu As System.Windows.Forms.ContextMenu = cMenu.GetContextMenu
            Dim pSlot As valrevexSlotStm16 = CType(pMenu.SourceControl, valrevexSlotStm16)
            Dim clickedSlot As Integer = pSlot.ClickedRow - 1
            Dim vc4Index As Integer
            Dim augIndex As Integer

            Me.ConnectCBW.MenuItems.Clear()
            vc4Index = 0
            For augIndex = 0 To 3
                ' vc4Index is the first VC-4 of each AUG-4 (0, 4, 8, 12), and its m_Vc4Type entry
                ' picks the template. A value of 3 gives a clickable CbwAug4_1a clone that assigns
                ' a VC-4-4c. Any other value gives a CbwAug4_1 clone whose own popup lists four
                ' VC-4 entries.
                vc4Index = augIndex * 4
                If Me.m_Vc4Type(vc4Index) = 3 Then
                    Me.ConnectCBW.MenuItems.Add(Me.CbwAug4_1a.CloneMenu)
                    ' The 4c entry is offered only from a slot typed Part_Of_Vc4_4c. It is then
                    ' withdrawn if any slot in any slot column, the clicked one included, is
                    ' already a VC-4-4c on this vc4Index. Exit For leaves only the row loop, so
                    ' later columns are still scanned, but nothing re-enables the entry.
                    Me.ConnectCBW.MenuItems(augIndex).Enabled = (pSlot.Slot(clickedSlot).SlotType = SlotTypesSdh.Part_Of_Vc4_4c)

                    If Me.ConnectCBW.MenuItems(augIndex).Enabled Then
                        Dim i, vc4IntIndex As Integer

                        For i = 1 To Me.PortSlotColumns.GetUpperBound(0)
                            For vc4IntIndex = 0 To Me.PortSlotColumns(i).NumberOfRows - 1
                                Dim pSlotInt As CSlotSdh = Me.PortSlotColumns(i).Slot(vc4IntIndex)

                                If Not (pSlotInt Is Nothing) Then
                                    If pSlotInt.SlotType = SlotTypesSdh.Part_Of_Vc4_4c AndAlso _
                                       pSlotInt.Vc4 = vc4Index Then
                                        Me.ConnectCBW.MenuItems(augIndex).Enabled = False
                                        Exit For
                                    End If
                                End If
                            Next
                        Next
                    End If
                Else
                    Me.ConnectCBW.MenuItems.Add(Me.CbwAug4_1.CloneMenu)
                    ' The AUG-4 entry that leads to VC-4 choices is blocked for a slot that is a
                    ' VC-4-4c and for a slot that carries TUs.
                    Me.ConnectCBW.MenuItems(augIndex).Enabled = Not ((pSlot.Slot(clickedSlot).SlotType = SlotTypesSdh.Part_Of_Vc4_4c) OrElse _
                                                           (pSlot.Slot(clickedSlot).SlotType = SlotTypesSdh.Tug3AsTU))
                End If

                Me.ConnectCBW.MenuItems(augIndex).Text = "AUG-4 #" + CStr(augIndex + 1)
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".ConnectCbwSlot_Popup")
        End Try
    End Sub

    ''' <summary>
    ''' Fills one AUG-4 entry with its four VC-4 entries, rebuilt on every popup. An entry whose
    ''' m_Vc4Type is 2 becomes a clickable CBW_Vc4a clone. It is offered only from a Part_Of_Vc4
    ''' slot and is withdrawn if any column already has a Part_Of_Vc4 slot on that VC-4. Any other
    ''' value gives a CBW_Vc4 clone that opens TUG-3 choices and needs a Tug3AsBulk slot.
    ''' </summary>
    Private Sub CbwAug4_Popup(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim cMenu As System.Windows.Forms.MenuItem = CType(sender, System.Windows.Forms.MenuItem)
            Dim pMenu As System.Windows.Forms.ContextMenu = cMenu.GetContextMenu
            Dim pSlot As valrevexSlotStm16 = CType(pMenu.SourceControl, valrevexSlotStm16)
            Dim clickedSlot As Integer = pSlot.ClickedRow - 1
            Dim vc4Index As Integer
            Dim vc4Offset As Integer

            cMenu.MenuItems.Clear()
            ' cMenu.Index is the AUG-4 number, so this is its first flat VC-4 index; for AUG-4 #3
            ' (Index 2) the entries are labelled VC-4 #9 to #12.
            vc4Index = cMenu.Index * 4
            For vc4Offset = 0 To 3
                If Me.m_Vc4Type(vc4Index + vc4Offset) = 2 Then
                    cMenu.MenuItems.Add(Me.CBW_Vc4a.CloneMenu)
                    cMenu.MenuItems(vc4Offset).Enabled = (pSlot.Slot(clickedSlot).SlotType = SlotTypesSdh.Part_Of_Vc4)

                    If cMenu.MenuItems(vc4Offset).Enabled Then
                        Dim i, vc4IntIndex As Integer

                        For i = 1 To Me.PortSlotColumns.GetUpperBound(0)
                            For vc4IntIndex = 0 To Me.PortSlotColumns(i).NumberOfRows - 1
                                Dim pSlotInt As CSlotSdh = Me.PortSlotColumns(i).Slot(vc4IntIndex)

                                If Not (pSlotInt Is Nothing) Then
                                    If pSlotInt.SlotType = SlotTypesSdh.Part_Of_Vc4 AndAlso _
                                       pSlotInt.Vc4 = (vc4Index + vc4Offset) Then
                                        cMenu.MenuItems(vc4Offset).Enabled = False
                                        Exit For
                                    End If
                                End If
                            Next
                        Next
                    End If
                Else
                    cMenu.MenuItems.Add(Me.CBW_Vc4.CloneMenu)
                    cMenu.MenuItems(vc4Offset).Enabled = (pSlot.Slot(clickedSlot).SlotType = SlotTypesSdh.Tug3AsBulk)
                End If

                cMenu.MenuItems(vc4Offset).Text = "VC-4 #" + CStr(vc4Index + vc4Offset + 1)
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CbwS3_1to4_Popup")
        End Try
    End Sub

    Private Sub CBW_Vc4_Popup(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim cIndex As Integer
            Dim cMenu As System.Windows.Forms.MenuItem = CType(sender, System.Windows.Forms.MenuItem)
            Dim pMenu As System.Windows.Forms.MenuItem = CType(cMenu.Parent, System.Windows.Forms.MenuItem)
            Dim pContext As System.Windows.Forms.ContextMenu = pMenu.GetContextMenu
            Dim pSlot As valrevexSlotStm16 = CType(pContext.SourceControl, valrevexSlotStm16)
            Dim clickedSlot As Integer = pSlot.ClickedRow - 1
            Dim portIndex As Integer
            Dim vc4ContainerIndex As Integer

            cMenu.MenuItems.Clear()

            ' The entry's Index plus four times its parent AUG-4 Index gives the flat VC-4 index,
            ' so VC-4 entry 2 under AUG-4 #2 gives 2 + 1 * 4 = 6. Each of the three TUG-3 entries
            ' needs the clicked slot to be Tug3AsBulk.
            vc4ContainerIndex = cMenu.Index + pMenu.Index * 4

            For cIndex = 0 To 2
                cMenu.MenuItems.Add(Me.CBW_Tug3.CloneMenu)
                cMenu.MenuItems(cIndex).Text = "TUG-3 #" + CStr(cIndex + 1)
                cMenu.MenuItems(cIndex).Enabled = (pSlot.Slot(clickedSlot).SlotType = SlotTypesSdh.Tug3AsBulk)

                If cMenu.MenuItems(cIndex).Enabled Then
                    If pSlot.CbwMode = CbwModesSdh.Aug4_4c OrElse _
                       pSlot.CbwMode = CbwModesSdh.AugN_4c Then
                        ' In the two 4c modes, for the first four VC-4s and only when ParentInfo
                        ' is set, GetSTSBulk decides the entry, and here true enables it. The flat
                        ' TUG-3 index is vc4 * 3 + tug, so VC-4 index 2, TUG-3 #2 queries entry 7.
                        If vc4ContainerIndex < 4 AndAlso Not (m_ParentInfo Is Nothing) Then
                            cMenu.MenuItems(cIndex).Enabled = m_ParentInfo.GetSTSBulk((vc4ContainerIndex * 3) + cIndex)
                        End If
                    End If

                    If cMenu.MenuItems(cIndex).Enabled Then
                        For portIndex = 1 To Me.PortSlotColumns.GetUpperBound(0)
                            ' A TUG-3 already reported as used by any slot column of ports A to E
                            ' is withdrawn.
                            If Me.PortSlotColumns(portIndex).TugUsed(vc4ContainerIndex, cIndex) = True Then
                                cMenu.MenuItems(cIndex).Enabled = False
                                Exit For
                            End If
                        Next
                    End If
                End If
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CBW_sts3_Popup")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds one entry per port A to E, so entry portIndex stands for slot column portIndex + 1.
    ''' </summary>
    Private Sub HairpinCBW_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles HairpinCBW.Popup
        Try
            Dim pMenu As System.Windows.Forms.MenuItem = CType(sender, System.Windows.Forms.MenuItem)
            Dim pContext As System.Windows.Forms.ContextMenu = pMenu.GetContextMenu
            Dim pSlot As valrevexSlotStm16 = CType(pContext.SourceControl, valrevexSlotStm16)
            Dim portIndex As Integer

            Me.HairpinCBW.MenuItems.Clear()

            ' Unstructured modes (Undefined, Aug4_1, SlotNAvailable) get a plain item that the
            ' second pass disables. Structured modes get a CBW_Port clone whose popup lists the
            ' far slots. The 4c modes get a direct "(TU-3)" item wired to CBW_Port_Click.
            For portIndex = 0 To 4
                Select Case Me.PortSlotColumns(portIndex + 1).CbwMode
                    Case CbwModesSdh.Undefined, CbwModesSdh.Aug4_1, CbwModesSdh.SlotNAvailable
                        Me.HairpinCBW.MenuItems.Add(New System.Windows.Forms.MenuItem(PortSlotColumn.GetCbwLetter(portIndex + 1, True)))
                    Case CbwModesSdh.AugN1x1to4, CbwModesSdh.AugN1x4to1, CbwModesSdh.AugN1And1And4, CbwModesSdh.SlotN1x1to12
                        Me.HairpinCBW.MenuItems.Add(Me.CBW_Port.CloneMenu)
                        Me.HairpinCBW.MenuItems(portIndex).Text = PortSlotColumn.GetCbwLetter(portIndex + 1, True)
                    Case CbwModesSdh.Aug4_4c, CbwModesSdh.AugN_4c
                        Me.HairpinCBW.MenuItems.Add(New System.Windows.Forms.MenuItem(PortSlotColumn.GetCbwLetter(portIndex + 1, True) + " (TU-3)", AddressOf CBW_Port_Click))
                        Dim portSlot As CSlotSdh = PortSlotColumns(portIndex + 1).Slot(0)

                        ' The 4c item is usable only while slot 0 exists, is unassigned and is
                        ' Tug3AsTU or Tug3AsBulk. AndAlso stops at a missing slot before its
                        ' fields are read.
                        Me.HairpinCBW.MenuItems(portIndex).Enabled = ((Not portSlot Is Nothing) AndAlso (portSlot.Assigned = False)) AndAlso _
                           ((portSlot.SlotType = SlotTypesSdh.Tug3AsTU) Or (portSlot.SlotType = SlotTypesSdh.Tug3AsBulk))
                End Select

                ' Second pass over enabled entries. The right-clicked port is refused, matched by
                ' subtracting 1 because valrevexPortIndex counts A as 1. Every other structured or
                ' 4c port stays enabled only if HasMatchingSlots finds a group of the clicked
                ' slot's type, which overrides the 4c check above.
                If Me.HairpinCBW.MenuItems(portIndex).Enabled = True Then
                    If portIndex = (pSlot.valrevexPortIndex - 1) Then
                        'Hairpin to same port, not allowed
                        Me.HairpinCBW.MenuItems(portIndex).Enabled = False
                    Else
                        Select Case Me.PortSlotColumns(portIndex + 1).CbwMode
                            Case CbwModesSdh.Undefined, CbwModesSdh.Aug4_1, CbwModesSdh.SlotNAvailable
                                Me.HairpinCBW.MenuItems(portIndex).Enabled = False
                            Case Else
                                Me.HairpinCBW.MenuItems(portIndex).Enabled = HasMatchingSlots(portIndex + 1, pSlot.Slot(pSlot.ClickedRow - 1).SlotType)
                        End Select
                    End If
                End If
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".HairpinCBW_Popup")
        End Try
    End Sub

    ''' <summary>
    ''' Reports whether a slot column has, within its first twelve rows, a group-leading slot of the
    ''' requested type. Only Part_Of_Vc4_4c, Part_Of_Vc4 and Tug3AsBulk rows count; other types and
    ''' rows without an object are passed over, and assignment state is not checked. On an exception
    ''' it reports PassError and returns False.
    ''' </summary>
    Private Function HasMatchingSlots(ByVal portIndex As Integer, ByVal slotType As SlotTypesSdh) As Boolean
        Try
            Dim pOtherSlot As CSlotSdh
            Dim slotIndex As Integer

            ' On a non-matching group, the loop variable is moved to the group's last row before
            ' Next adds one. A Part_Of_Vc4 at row 0 jumps to 2 so row 3 is checked next, and a
            ' Part_Of_Vc4_4c at row 0 resumes at row 12.
            For slotIndex = 0 To CInt(Me.PortSlotColumns(portIndex).NumberOfRows - 1)
                pOtherSlot = Me.PortSlotColumns(portIndex).Slot(slotIndex)
                If Not (pOtherSlot Is Nothing) Then
                    Select Case pOtherSlot.SlotType
                        Case SlotTypesSdh.Part_Of_Vc4_4c
                            'slot is part of an STS-12c
                            If slotIndex >= 0 AndAlso slotIndex < 12 Then
                                'First slot of an STS12.  Only One Slot Position available
                                If pOtherSlot.SlotType = slotType Then
                                    Return True
                                Else
                                    slotIndex += 11
                                End If
                            End If
                        Case SlotTypesSdh.Part_Of_Vc4
                            'slot is part of an STS-3c
                            If slotIndex >= 0 AndAlso slotIndex < 12 Then
                                'First slot of an STS3.  Three Slot Positions available
                                If pOtherSlot.SlotType = slotType Then
                                    Return True
                                Else
                                    slotIndex = slotIndex + 2
                                End If
                            End If
                        Case SlotTypesSdh.Tug3AsBulk
                            If slotIndex >= 0 AndAlso slotIndex < 12 Then
                                If pOtherSlot.SlotType = slotType Then
                                    Return True
                                End If
                            End If
                    End Select
                End If
            Next
            Return False
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".HasMatchingSlots")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Lists the far-end slots of one port under HairpinCBW, rebuilt on every popup. Each
    ''' group-leading slot in the first twelve rows becomes one item. An item is enabled only if
    ''' that far slot is unassigned and has the same type as the clicked slot. The loop variable
    ''' skips the rest of each group, as in HasMatchingSlots.
    ''' </summary>
    Private Sub CBW_Port_Popup(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim pMenu As System.Windows.Forms.MenuItem = CType(sender, System.Windows.Forms.MenuItem)
            Dim pContext As System.Windows.Forms.ContextMenu = pMenu.GetContextMenu
            Dim pSlot As valrevexSlotStm16 = CType(pContext.SourceControl, valrevexSlotStm16)
            Dim clickedSlot As Integer = pSlot.ClickedRow - 1
            ' HairpinCBW holds ports A to E at indices 0 to 4, so Index + 1 gives the slot column.
            Dim destPort As Integer = pMenu.Index + 1
            Dim sMenu As System.Windows.Forms.MenuItem
            Dim [string] As String = ""
            Dim pSlotSts As CSlotSdh
            Dim slotIndex As Integer

            pMenu.MenuItems.Clear()

            sMenu = Nothing
            For slotIndex = 0 To CInt(Me.PortSlotColumns(destPort).NumberOfRows - 1)
                pSlotSts = Me.PortSlotColumns(destPort).Slot(slotIndex)
                If Not (pSlotSts Is Nothing) Then
                    Select Case pSlotSts.SlotType
                        ' One item per VC-4-4c group, wired to CBW_SlotVc4_4c_Click, which pairs
                        ' the far side from slot 0.
                        Case SlotTypesSdh.Part_Of_Vc4_4c
                            'slot is part of an STS-12c
                            If slotIndex >= 0 AndAlso slotIndex < 12 Then
                                'First slot of an STS12.  Only One Slot Position available
                                [string] = "Slots " + CStr(slotIndex + 1) + "-" + CStr(slotIndex + 12)
                                [string] = [string] + " (" + pSlotSts.SlotTypeToString(pSlotSts.SlotType) + ")"
                                sMenu = New System.Windows.Forms.MenuItem([string], AddressOf CBW_SlotVc4_4c_Click)
                                pMenu.MenuItems.Add(sMenu)
                                sMenu.Enabled = ((pSlotSts.Assigned = False) AndAlso (pSlotSts.SlotType = pSlot.Slot(clickedSlot).SlotType))
                                slotIndex = slotIndex + 11
                            End If
                        Case SlotTypesSdh.Part_Of_Vc4
                            'slot is part of an STS-3
                            If slotIndex >= 0 AndAlso slotIndex < 12 Then
                                'First slot of an STS3.  Three Slot Positions available
                                [string] = "Slots " + CStr(slotIndex + 1) + "-" + CStr(slotIndex + 3)
                                [string] = [string] + " (" + pSlotSts.SlotTypeToString(pSlotSts.SlotType) + ")"
                                ' The start row selects the handler, and that handler passes the
                                ' row on to AssignC4Slot. For example, a group at row 6 is
                                ' labelled "Slots 7-9" and calls AssignC4Slot(sender, 6).
                                Select Case slotIndex
                                    Case 0
                                        sMenu = New System.Windows.Forms.MenuItem([string], AddressOf CBW_Slot3c0_Click)
                                    Case 3
                                        sMenu = New System.Windows.Forms.MenuItem([string], AddressOf CBW_Slot3c3_Click)
                                    Case 6
                                        sMenu = New System.Windows.Forms.MenuItem([string], AddressOf CBW_Slot3c6_Click)
                                    Case 9
                                        sMenu = New System.Windows.Forms.MenuItem([string], AddressOf CBW_Slot3c9_Click)
                                End Select
                                pMenu.MenuItems.Add(sMenu)
                                sMenu.Enabled = ((pSlotSts.Assigned = False) AndAlso (pSlotSts.SlotType = pSlot.Slot(clickedSlot).SlotType))
                                slotIndex = slotIndex + 2
                            End If
                        Case SlotTypesSdh.Tug3AsBulk
                            If slotIndex >= 0 AndAlso slotIndex < 12 Then
                                [string] = "Slot #" + CStr(slotIndex + 1)
                                If Me.PortSlotColumns(destPort).CbwMode = CbwModesSdh.Aug4_4c OrElse _
                                   Me.PortSlotColumns(destPort).CbwMode = CbwModesSdh.AugN_4c Then
                                    [string] = [string] + " (TU-3)"
                                End If
                                ' Row n maps to the handler numbered n + 1, which calls
                                ' AssignTug3Slot with n, so the far slot number reaches the click
                                ' through the handler chosen here. In 4c modes the label gets a "
                                ' (TU-3)" suffix.
                                Select Case slotIndex
                                    Case 0
                                        sMenu = New System.Windows.Forms.MenuItem([string], AddressOf CBW_Slot1_Click)
                                    Case 1
                                        sMenu = New System.Windows.Forms.MenuItem([string], AddressOf CBW_Slot2_Click)
                                    Case 2
                                        sMenu = New System.Windows.Forms.MenuItem([string], AddressOf CBW_Slot3_Click)
                                    Case 3
                                        sMenu = New System.Windows.Forms.MenuItem([string], AddressOf CBW_Slot4_Click)
                                    Case 4
                                        sMenu = New System.Windows.Forms.MenuItem([string], AddressOf CBW_Slot5_Click)
                                    Case 5
                                        sMenu = New System.Windows.Forms.MenuItem([string], AddressOf CBW_Slot6_Click)
                                    Case 6
                                        sMenu = New System.Windows.Forms.MenuItem([string], AddressOf CBW_Slot7_Click)
                                    Case 7
                                        sMenu = New System.Windows.Forms.MenuItem([string], AddressOf CBW_Slot8_Click)
                                    Case 8
                                        sMenu = New System.Windows.Forms.MenuItem([string], AddressOf CBW_Slot9_Click)
                                    Case 9
                                        sMenu = New System.Windows.Forms.MenuItem([string], AddressOf CBW_Slot10_Click)
                                    Case 10
                                        sMenu = New System.Windows.Forms.MenuItem([string], AddressOf CBW_Slot11_Click)
                                    Case 11
                                        sMenu = New System.Windows.Forms.MenuItem([string], AddressOf CBW_Slot12_Click)
                                End Select
                                pMenu.MenuItems.Add(sMenu)
                                sMenu.Enabled = ((pSlotSts.Assigned = False) AndAlso (pSlotSts.SlotType = pSlot.Slot(clickedSlot).SlotType))
                            End If
                        ' A TU-carrying slot is listed for information only. It is disabled, has
                        ' no handler and is not limited to the first twelve rows.
                        Case SlotTypesSdh.Tug3AsTU
                            'Can't hairpin this slot
                            [string] = "Slot #" + CStr(slotIndex + 1)
                            [string] = [string] + " (" + pSlotSts.SlotTypeToString(pSlotSts.SlotType) + ")"
                            sMenu = New System.Windows.Forms.MenuItem([string])
                            pMenu.MenuItems.Add(sMenu)
                            sMenu.Enabled = False
                    End Select
                End If
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CBW_Port_Popup")
        End Try
    End Sub

    ''' <summary>
    ''' Clears all 21 TUs in each of the six TU columns. ClearHairpinnedTu runs before UnassignTu
    ''' for each TU, so the partner is looked up from the TU's Port and Tu values before UnassignTu
    ''' touches it.
    ''' </summary>
    Private Sub ClearTable_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearTable.Click
        Try
            Dim port As valrevexTuPortStm16
            Dim portIndex, tuIndex As Integer

            For portIndex = 0 To 5
                port = Me.PortTuColumns(portIndex)
                For tuIndex = 0 To 20
                    ClearHairpinnedTu(port.TU(tuIndex))
                    port.UnassignTu(tuIndex)
                Next
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".ClearTable_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as ClearTable_Click, but for the right-clicked TU column only. Partners in
    ''' other columns are released one by one through ClearHairpinnedTu.
    ''' </summary>
    Private Sub ClearPort_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearPort.Click
        Try
            Dim pmenu As System.Windows.Forms.MenuItem = CType(sender, System.Windows.Forms.MenuItem)
            Dim pContext As System.Windows.Forms.ContextMenu = pmenu.GetContextMenu
            Dim pPort As valrevexTuPortStm16 = CType(pContext.SourceControl, valrevexTuPortStm16)
            Dim tuIndex As Integer

            For tuIndex = 0 To 20
                ClearHairpinnedTu(pPort.TU(tuIndex))
                pPort.UnassignTu(tuIndex)
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".ClearPort_Click")
        End Try
    End Sub

    ''' <summary>
    ''' ClickedRow is 1-based, so row 1 is TU index 0.
    ''' </summary>
    Private Sub ClearTu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearTu.Click
        Try
            Dim pmenu As System.Windows.Forms.MenuItem = CType(sender, System.Windows.Forms.MenuItem)
            Dim pContext As System.Windows.Forms.ContextMenu = pmenu.GetContextMenu
            Dim pTuPort As valrevexTuPortStm16 = CType(pContext.SourceControl, valrevexTuPortStm16)
            Dim tuIndex As Integer = pTuPort.ClickedRow - 1

            ClearHairpinnedTu(pTuPort.TU(tuIndex))
            pTuPort.UnassignTu(tuIndex)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".ClearTu_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Releases the far end of a hairpinned TU but not the TU itself; callers unassign or reassign
    ''' it afterwards. Port and Tu name the partner column and TU index. Column 0 (PortX) is a valid
    ''' partner here, unlike in ClearHairpinnedSlot.
    ''' </summary>
    Private Sub ClearHairpinnedTu(ByVal pTu As CTu)
        Try
            If pTu.Hairpinned Then
                Dim portIndex As Integer = pTu.Port
                Dim tuIndex As Integer = pTu.Tu

                ' Negative partner indices are skipped. The partner is unassigned only if it is
                ' itself still marked hairpinned.
                If portIndex >= 0 AndAlso tuIndex >= 0 Then
                    If Me.PortTuColumns(portIndex).TU(tuIndex).Hairpinned Then
                        Me.PortTuColumns(portIndex).UnassignTu(tuIndex)
                    End If
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".ClearHairpinnedTu")
        End Try
    End Sub

    ''' <summary>
    ''' Walks up the menu tree from the clicked TU leaf to its TUG-3 and VC-4 entries and then to
    ''' the context menu, whose SourceControl is the right-clicked TU column. The Index at each
    ''' level is the target number.
    ''' </summary>
    Private Sub ConnectTu_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim pMenuTu As System.Windows.Forms.MenuItem = CType(sender, System.Windows.Forms.MenuItem)
            Dim pMenuTug As System.Windows.Forms.MenuItem = CType(pMenuTu.Parent, System.Windows.Forms.MenuItem)
            Dim pMenuVc4 As System.Windows.Forms.MenuItem = CType(pMenuTug.Parent, System.Windows.Forms.MenuItem)
            Dim pContext As System.Windows.Forms.ContextMenu = pMenuVc4.GetContextMenu
            Dim pTuConnect As valrevexTuPortStm16 = CType(pContext.SourceControl, valrevexTuPortStm16)
            Dim tuIndex As Integer = pTuConnect.ClickedRow - 1

            ClearHairpinnedTu(pTuConnect.TU(tuIndex))

            ' AssignTu takes the target numbers in the order VC-4, TU, TUG-3. Example: VC-4 #2,
            ' TUG-3 #3, fifth TU item gives AssignTu(row - 1, False, 1, 4, 2).
            pTuConnect.AssignTu(tuIndex, False, pMenuVc4.Index, pMenuTu.Index, pMenuTug.Index)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".ConnectTu_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Connects each of the 21 TUs of the right-clicked column to the same-numbered TU of the
    ''' chosen TUG-3, so TU n goes to TU n. The clicked item is the TUG-3 leaf and its Parent is the
    ''' VC-4 entry.
    ''' </summary>
    Private Sub ConnectPort_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim pMenuTug As System.Windows.Forms.MenuItem = CType(sender, System.Windows.Forms.MenuItem)
            Dim pMenuVc4 As System.Windows.Forms.MenuItem = CType(pMenuTug.Parent, System.Windows.Forms.MenuItem)
            Dim pContext As System.Windows.Forms.ContextMenu = pMenuVc4.GetContextMenu
            Dim pPortConnect As valrevexTuPortStm16 = CType(pContext.SourceControl, valrevexTuPortStm16)
            Dim tuIndex As Integer

            For tuIndex = 0 To 20
                ClearHairpinnedTu(pPortConnect.TU(tuIndex))
                pPortConnect.AssignTu(tuIndex, False, pMenuVc4.Index, tuIndex, pMenuTug.Index)
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".ConnectPort_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Creates a TU hairpin and writes both ends. The port entry's Index is the other port and the
    ''' TU item's Index is the TU on that port; they are held here in srcPort and dstPort
    ''' respectively.
    ''' </summary>
    Private Sub HpTu_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim pMenuTu As System.Windows.Forms.MenuItem = CType(sender, System.Windows.Forms.MenuItem)
            Dim pMenuVc4 As System.Windows.Forms.MenuItem = CType(pMenuTu.Parent, System.Windows.Forms.MenuItem)
            Dim pContext As System.Windows.Forms.ContextMenu = pMenuVc4.GetContextMenu
            Dim pTuConnect As valrevexTuPortStm16 = CType(pContext.SourceControl, valrevexTuPortStm16)
            Dim srcTuIndex As Integer = pTuConnect.ClickedRow - 1
            Dim srcPort As Integer
            Dim dstPort As Integer

            ClearHairpinnedTu(pTuConnect.TU(srcTuIndex))

            srcPort = pMenuVc4.Index
            dstPort = pMenuTu.Index

            ' Example: TU row 3 of port A hairpinned to port C, TU item 5 first calls
            ' PortTuColumns(3).AssignTu(5, True, 1, 2, 0) and then port A's AssignTu(2, True, 3,
            ' 5, 0).
            Me.PortTuColumns(srcPort).AssignTu(dstPort, True, pTuConnect.valrevexPortIndex, srcTuIndex, 0)
            pTuConnect.AssignTu(srcTuIndex, True, srcPort, dstPort, 0)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".HpTu_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Hairpins every TU of the right-clicked column to the same TU index on the chosen port,
    ''' writing both ends for each of the 21 TUs. The entry's Index is the other port's index.
    ''' </summary>
    Private Sub HpPort_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim pMenuPort As System.Windows.Forms.MenuItem = CType(sender, System.Windows.Forms.MenuItem)
            Dim pContext As System.Windows.Forms.ContextMenu = pMenuPort.GetContextMenu
            Dim pTuConnect As valrevexTuPortStm16 = CType(pContext.SourceControl, valrevexTuPortStm16)
            Dim tuIndex As Integer = 0
            Dim dstPort As Integer

            dstPort = pMenuPort.Index

            For tuIndex = 0 To 20
                ClearHairpinnedTu(pTuConnect.TU(tuIndex))
                Me.PortTuColumns(dstPort).AssignTu(tuIndex, True, pTuConnect.valrevexPortIndex, tuIndex, 0)
                pTuConnect.AssignTu(tuIndex, True, dstPort, tuIndex, 0)
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".HpPort_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Turns twelve slots that start at a multiple of 12 into one VC-4-4c group; a click on any
    ''' other row does nothing. Each of the twelve slots loses its hairpin partner and is
    ''' unassigned, and then the type is set on the first slot only. Rows slotIndex to slotIndex +
    ''' 11 must therefore exist.
    ''' </summary>
    Private Sub PartOfSTS12c_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PartOfVc4_4c.Click
        Try
            Dim pMenuTug As System.Windows.Forms.MenuItem = CType(sender, System.Windows.Forms.MenuItem)
            Dim pContext As System.Windows.Forms.ContextMenu = pMenuTug.GetContextMenu
            Dim pSlotASts As valrevexSlotStm16 = CType(pContext.SourceControl, valrevexSlotStm16)
            Dim slotIndex As Integer = pSlotASts.ClickedRow - 1
            Dim tmpIndex As Integer

            If (slotIndex Mod 12) = 0 Then
                ' The TU column shares the slot column's port index, so port A's slot column pairs
                ' with PortTuColumns(1). If TUs are set on slot 0, that column is emptied and
                ' TuOnSlot1Set is cleared.
                If slotIndex = 0 AndAlso Me.PortTuColumns(pSlotASts.valrevexPortIndex).TuOnSlot1Set Then
                    Me.PortTuColumns(pSlotASts.valrevexPortIndex).TuOnSlot1Set = False

                    For tmpIndex = 0 To 20
                        ClearHairpinnedTu(Me.PortTuColumns(pSlotASts.valrevexPortIndex).TU(tmpIndex))
                        Me.PortTuColumns(pSlotASts.valrevexPortIndex).UnassignTu(tmpIndex)
                    Next
                End If

                ' Each slot's partner is released before the slot is unassigned, while the slot
                ' still names that partner.
                For tmpIndex = slotIndex To (slotIndex + 11)
                    ClearHairpinnedSlot(pSlotASts.Slot(tmpIndex), False)
                    pSlotASts.UnassignSlot(tmpIndex, True)
                Next

                pSlotASts.AssignSlotType(slotIndex, SlotTypesSdh.Part_Of_Vc4_4c)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".PartOfSTS12c_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Three-slot counterpart of PartOfSTS12c_Click for rows at a multiple of 3. Here the three
    ''' slots are cleared before the TU column, and Part_Of_Vc4 is set on the first slot. Example:
    ''' right-clicking row 7 (slotIndex 6) clears slots 6 to 8.
    ''' </summary>
    Private Sub PartOfSTS3c_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PartOfVc4.Click
        Try
            Dim pMenuTug As System.Windows.Forms.MenuItem = CType(sender, System.Windows.Forms.MenuItem)
            Dim pContext As System.Windows.Forms.ContextMenu = pMenuTug.GetContextMenu
            Dim pSlotASts As valrevexSlotStm16 = CType(pContext.SourceControl, valrevexSlotStm16)
            Dim slotIndex As Integer = pSlotASts.ClickedRow - 1
            Dim tmpIndex As Integer

            If (slotIndex Mod 3) = 0 Then
                For tmpIndex = slotIndex To (slotIndex + 2)
                    ClearHairpinnedSlot(pSlotASts.Slot(tmpIndex), False)
                    pSlotASts.UnassignSlot(tmpIndex, True)
                Next

                If slotIndex = 0 AndAlso Me.PortTuColumns(pSlotASts.valrevexPortIndex).TuOnSlot1Set Then
                    Me.PortTuColumns(pSlotASts.valrevexPortIndex).TuOnSlot1Set = False

                    For tmpIndex = 0 To 20
                        ClearHairpinnedTu(Me.PortTuColumns(pSlotASts.valrevexPortIndex).TU(tmpIndex))
                        Me.PortTuColumns(pSlotASts.valrevexPortIndex).UnassignTu(tmpIndex)
                    Next
                End If

                pSlotASts.AssignSlotType(slotIndex, SlotTypesSdh.Part_Of_Vc4)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".PartOfSTS3c_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Retypes one slot as Tug3AsBulk. Its hairpin partner is released, the TUs on slot 0 are
    ''' cleared if set, and the slot is unassigned before the new type is applied.
    ''' </summary>
    Private Sub STS1bulk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tug3Bulk.Click
        Try
            Dim pMenu As System.Windows.Forms.MenuItem = CType(sender, System.Windows.Forms.MenuItem)
            Dim pContext As System.Windows.Forms.ContextMenu = pMenu.GetContextMenu
            Dim pSlotAug1 As valrevexSlotStm16 = CType(pContext.SourceControl, valrevexSlotStm16)
            Dim slotIndex As Integer = pSlotAug1.ClickedRow - 1
            Dim tuIndex As Integer

            ClearHairpinnedSlot(pSlotAug1.Slot(slotIndex), False)

            If slotIndex = 0 AndAlso Me.PortTuColumns(pSlotAug1.valrevexPortIndex).TuOnSlot1Set Then
                Me.PortTuColumns(pSlotAug1.valrevexPortIndex).TuOnSlot1Set = False

                For tuIndex = 0 To 20
                    ClearHairpinnedTu(Me.PortTuColumns(pSlotAug1.valrevexPortIndex).TU(tuIndex))
                    Me.PortTuColumns(pSlotAug1.valrevexPortIndex).UnassignTu(tuIndex)
                Next
            End If

            pSlotAug1.UnassignSlot(slotIndex, True)
            pSlotAug1.AssignSlotType(slotIndex, SlotTypesSdh.Tug3AsBulk)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".STS1bulk_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Makes the clicked slot carry TUs; the menu enables this only at the first slot. TuOnSlot1Set
    ''' is raised first. Then the clicked slot's partner is released, and the slot is unassigned and
    ''' retyped as Tug3AsTU.
    ''' </summary>
    Private Sub STS1vt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tug3TU.Click
        Try
            Dim pMenu As System.Windows.Forms.MenuItem = CType(sender, System.Windows.Forms.MenuItem)
            Dim pContext As System.Windows.Forms.ContextMenu = pMenu.GetContextMenu
            Dim pSlotAug1 As valrevexSlotStm16 = CType(pContext.SourceControl, valrevexSlotStm16)
            Dim slotIndex As Integer = pSlotAug1.ClickedRow - 1
            Dim pSlot As CSlotSdh
            Dim sIndex As Integer
            Dim tuIndex As Integer

            Me.PortTuColumns(pSlotAug1.valrevexPortIndex).TuOnSlot1Set = True

            ' Only ports A to E have a slot column. If it reports IsEdited, Restore is called, and
            ' then each far slot named by a restored hairpinned slot is restored as well.
            If pSlotAug1.valrevexPortIndex > 0 AndAlso Me.PortSlotColumns(pSlotAug1.valrevexPortIndex).IsEdited Then
                Me.PortSlotColumns(pSlotAug1.valrevexPortIndex).Restore()

                pSlot = Nothing
                ' The partners are read after Restore, so they come from the restored values.
                For sIndex = 0 To Me.PortSlotColumns(pSlotAug1.valrevexPortIndex).NumberOfSlots - 1
                    pSlot = Me.PortSlotColumns(pSlotAug1.valrevexPortIndex).Slot(sIndex)

                    If Not pSlot Is Nothing Then
                        If pSlot.Hairpinned Then
                            Dim portIndex As Integer = pSlot.Port
                            Dim slotIdx As Integer = pSlot.Slot

                            If portIndex >= 0 AndAlso slotIdx >= 0 Then
                                Me.PortSlotColumns(portIndex).RestoreSlot(slotIdx)
                            End If
                        End If
                    End If
                Next
            End If

            ' Same step for the TU column: after Restore, the partner TU named by each hairpinned
            ' TU is restored in its own column.
            If Me.PortTuColumns(pSlotAug1.valrevexPortIndex).IsEdited Then
                Me.PortTuColumns(pSlotAug1.valrevexPortIndex).Restore()

                Dim ptu As CTu
                For tuIndex = 0 To CInt(Me.PortTuColumns(pSlotAug1.valrevexPortIndex).NumberOfTus - 1)
                    ptu = Me.PortTuColumns(pSlotAug1.valrevexPortIndex).TU(tuIndex)
                    If ptu.Hairpinned Then
                        Dim portIndex As Integer = ptu.Port
                        Dim tugIndex As Integer = ptu.Tu

                        If portIndex >= 0 AndAlso tugIndex >= 0 Then
                            Me.PortTuColumns(portIndex).RestoreTu(tugIndex)
                        End If
                    End If
                Next
            End If

            ClearHairpinnedSlot(pSlotAug1.Slot(slotIndex), False)

            pSlotAug1.UnassignSlot(slotIndex, True)
            pSlotAug1.AssignSlotType(slotIndex, SlotTypesSdh.Tug3AsTU)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".STS1vt_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Clears one slot and its hairpin partner. Unlike ClearHairpinnedSlot, this unassigns the
    ''' partner without checking that it is still hairpinned. Both ends get False as the second
    ''' argument, the same flag that ClearHairpinnedSlot forwards as clearSlotType.
    ''' </summary>
    Private Sub ClearCbwSlot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearCbwSlot.Click
        Try
            Dim pMenu As System.Windows.Forms.MenuItem = CType(sender, System.Windows.Forms.MenuItem)
            Dim pContext As System.Windows.Forms.ContextMenu = pMenu.GetContextMenu
            Dim pSlot As valrevexSlotStm16 = CType(pContext.SourceControl, valrevexSlotStm16)
            Dim sIndex As Integer = pSlot.ClickedRow - 1
            Dim pSlotSts As CSlotSdh

            pSlotSts = pSlot.Slot(sIndex)

            If Not pSlotSts Is Nothing Then
                If pSlotSts.Hairpinned Then
                    Dim portIndex As Integer = pSlotSts.Port
                    Dim slotIndex As Integer = pSlotSts.Slot

                    If portIndex >= 0 AndAlso slotIndex >= 0 Then
                        Me.PortSlotColumns(portIndex).UnassignSlot(slotIndex, False)
                    End If
                End If
            End If

            pSlot.UnassignSlot(sIndex, False)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".ClearCbwSlot_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Clears every row of the right-clicked slot column, releasing each row's partner before
    ''' unassigning the row, with False as the second argument.
    ''' </summary>
    Private Sub ClearCbwPort_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearCbwPort.Click
        Try
            Dim pMenu As System.Windows.Forms.MenuItem = CType(sender, System.Windows.Forms.MenuItem)
            Dim pContext As System.Windows.Forms.ContextMenu = pMenu.GetContextMenu
            Dim pSlot As valrevexSlotStm16 = CType(pContext.SourceControl, valrevexSlotStm16)
            Dim sIndex As Integer

            For sIndex = 0 To CInt(pSlot.NumberOfRows - 1)
                ClearHairpinnedSlot(pSlot.Slot(sIndex), False)
                pSlot.UnassignSlot(sIndex, False)
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".ClearCbwPort_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Slot counterpart of ClearHairpinnedTu. It unassigns the partner slot named by Port and Slot,
    ''' passing clearSlotType on, and leaves the given slot alone. A Nothing slot returns at once,
    ''' so callers may pass rows that have no slot object.
    ''' </summary>
    Private Sub ClearHairpinnedSlot(ByVal pSlot As CSlotSdh, ByVal clearSlotType As Boolean)
        Try
            If pSlot Is Nothing Then Exit Sub

            If pSlot.Hairpinned Then
                Dim portIndex As Integer = pSlot.Port
                Dim slotIndex As Integer = pSlot.Slot

                ' Requires portIndex above 0 because entry 0 of PortSlotColumns is Nothing. The
                ' partner is cleared only if it is itself still marked hairpinned.
                If portIndex > 0 AndAlso slotIndex >= 0 Then
                    If Me.PortSlotColumns(portIndex).Slot(slotIndex).Hairpinned Then
                        Me.PortSlotColumns(portIndex).UnassignSlot(slotIndex, clearSlotType)
                    End If
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".ClearHairpinnedSlot")
        End Try
    End Sub

    ''' <summary>
    ''' The clicked item is a CbwAug4_1a clone placed directly under ConnectCBW, so its Index is the
    ''' AUG-4 number. The twelve rows from the clicked slot are released and unassigned first.
    ''' </summary>
    Private Sub Cbw_Aug4_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim pTugMenu As System.Windows.Forms.MenuItem = CType(sender, System.Windows.Forms.MenuItem)
            Dim pContext As System.Windows.Forms.ContextMenu = pTugMenu.GetContextMenu
            Dim pSlotAug4 As valrevexSlotStm16 = CType(pContext.SourceControl, valrevexSlotStm16)
            Dim slotIndex As Integer = pSlotAug4.ClickedRow - 1
            Dim vc4Index As Integer

            For vc4Index = slotIndex To (slotIndex + 11)
                ClearHairpinnedSlot(pSlotAug4.Slot(vc4Index), False)
                pSlotAug4.UnassignSlot(vc4Index, True)
            Next

            ' Index * 4 gives the AUG-4's first VC-4, so AUG-4 #3 assigns VC-4 index 8. The first
            ' row is assigned as a VC-4-4c on TUG-3 0.
            pSlotAug4.AssignSlot(slotIndex, False, pTugMenu.Index * 4, 0, SlotTypesSdh.Part_Of_Vc4_4c)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CbwS3_STS12_Click")
        End Try
    End Sub

    ''' <summary>
    ''' The flat VC-4 index is the item Index plus 4 times the AUG-4 Index, matching CbwAug4_Popup's
    ''' "VC-4 #" label: item 3 under AUG-4 #2 gives 3 + 4 = 7, labelled VC-4 #8. Three rows from the
    ''' clicked slot are cleared before the first is assigned Part_Of_Vc4.
    ''' </summary>
    Private Sub CBW_Vc4a_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim pTugMenu As System.Windows.Forms.MenuItem = CType(sender, System.Windows.Forms.MenuItem)
            Dim pVc4Menu As System.Windows.Forms.MenuItem = CType(pTugMenu.Parent, System.Windows.Forms.MenuItem)
            Dim pContext As System.Windows.Forms.ContextMenu = pVc4Menu.GetContextMenu
            Dim pSlotAug4 As valrevexSlotStm16 = CType(pContext.SourceControl, valrevexSlotStm16)
            Dim slotIndex As Integer = pSlotAug4.ClickedRow - 1
            Dim vc4Index As Integer

            For vc4Index = slotIndex To (slotIndex + 2)
                ClearHairpinnedSlot(pSlotAug4.Slot(vc4Index), False)
                pSlotAug4.UnassignSlot(vc4Index, True)
            Next

            pSlotAug4.AssignSlot(slotIndex, False, pTugMenu.Index + (pVc4Menu.Index * 4), 0, SlotTypesSdh.Part_Of_Vc4)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CBW_sts3a_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Climbs three levels from the TUG-3 item: pMenuAug holds the VC-4 entry and pMenuVc4 holds
    ''' the AUG-4 entry. The item's own Index is the TUG-3.
    ''' </summary>
    Private Sub CBW_Tug3_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim pMenuSlot As System.Windows.Forms.MenuItem = CType(sender, System.Windows.Forms.MenuItem)
            Dim pMenuAug As System.Windows.Forms.MenuItem = CType(pMenuSlot.Parent, System.Windows.Forms.MenuItem)
            Dim pMenuVc4 As System.Windows.Forms.MenuItem = CType(pMenuAug.Parent, System.Windows.Forms.MenuItem)
            Dim pContext As System.Windows.Forms.ContextMenu = pMenuVc4.GetContextMenu
            Dim pASlot As valrevexSlotStm16 = CType(pContext.SourceControl, valrevexSlotStm16)
            Dim clickedSlot As Integer = pASlot.ClickedRow - 1

            ClearHairpinnedSlot(pASlot.Slot(clickedSlot), False)

            ' pMenuAug.Index + pMenuVc4.Index * 4 gives the flat VC-4 index, as in CBW_Vc4_Popup.
            ' Only the clicked slot's partner was released; AssignSlot then writes the slot as
            ' Tug3AsBulk without a prior UnassignSlot.
            pASlot.AssignSlot(clickedSlot, False, pMenuAug.Index + (pMenuVc4.Index * 4), pMenuSlot.Index, SlotTypesSdh.Tug3AsBulk)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CBW_sts1_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Handles the "(TU-3)" item that HairpinCBW_Popup adds for a port in a 4c mode. srcPort is the
    ''' entry's Index + 1, which is the other slot column, and that column's slot 0 is paired with
    ''' the clicked slot in both directions.
    ''' </summary>
    Private Sub CBW_Port_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim pMenu As System.Windows.Forms.MenuItem = CType(sender, System.Windows.Forms.MenuItem)
            Dim pContext As System.Windows.Forms.ContextMenu = pMenu.GetContextMenu
            Dim pASlot As valrevexSlotStm16 = CType(pContext.SourceControl, valrevexSlotStm16)
            Dim srcPort As Integer
            Dim dstPort As Integer
            Dim srcSlot As Integer
            Dim dstSlot As Integer = 0

            srcPort = pMenu.Index + 1
            dstPort = pASlot.valrevexPortIndex
            srcSlot = pASlot.ClickedRow - 1

            ClearHairpinnedSlot(pASlot.Slot(srcSlot), False)
            ClearHairpinnedSlot(Me.PortSlotColumns(srcPort).Slot(0), False)

            ' Both old partners were released above. Example: from port A row 2, the entry for
            ' port D (Index 3) pairs D slot 0 with A slot 1.
            Me.PortSlotColumns(srcPort).AssignSlot(dstSlot, True, dstPort, srcSlot, SlotTypesSdh.Tug3AsBulk)
            pASlot.AssignSlot(srcSlot, True, srcPort, dstSlot, SlotTypesSdh.Tug3AsBulk)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CBW_Port_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Hairpins a VC-4-4c group. The clicked side starts at the clicked row and the far side at
    ''' slot 0. Then the two first slots are assigned to each other.
    ''' </summary>
    Private Sub CBW_SlotVc4_4c_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim tmpIndex As Integer
            Dim slotCnt As Integer
            Dim pMenu1 As System.Windows.Forms.MenuItem = CType(sender, System.Windows.Forms.MenuItem)
            Dim pMenu2 As System.Windows.Forms.MenuItem = CType(pMenu1.Parent, System.Windows.Forms.MenuItem)
            Dim pContext As System.Windows.Forms.ContextMenu = pMenu2.GetContextMenu
            Dim pASlot As valrevexSlotStm16 = CType(pContext.SourceControl, valrevexSlotStm16)
            Dim dstPort As Integer
            Dim dstSlot As Integer
            Dim srcSlot As Integer

            dstPort = pMenu2.Index + 1
            dstSlot = pASlot.ClickedRow - 1
            srcSlot = 0

            slotCnt = 0
            ' For each of the twelve positions, the partners on both sides are released, but only
            ' the far slot is unassigned. Example: port A row 1 to port C releases partners of A
            ' slots 0 to 11 and clears C slots 0 to 11, then pairs C slot 0 with A slot 0.
            For tmpIndex = dstSlot To (dstSlot + 11)
                ClearHairpinnedSlot(pASlot.Slot(tmpIndex), False)
                ClearHairpinnedSlot(Me.PortSlotColumns(dstPort).Slot(CInt(srcSlot + slotCnt)), False)
                Me.PortSlotColumns(dstPort).UnassignSlot(CInt(srcSlot + slotCnt), True)
                slotCnt = slotCnt + 1
            Next

            Me.PortSlotColumns(dstPort).AssignSlot(0, True, pASlot.valrevexPortIndex, dstSlot, SlotTypesSdh.Part_Of_Vc4_4c)
            pASlot.AssignSlot(dstSlot, True, dstPort, 0, SlotTypesSdh.Part_Of_Vc4_4c)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CBW_Slot12c1_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Shared body of the four CBW_Slot3c*_Click handlers. feSlot is the far group's first slot (0,
    ''' 3, 6 or 9) and dstPort is the port entry's Index + 1. The three positions on each side have
    ''' their partners released, the far ones are unassigned, and then the first slots are paired as
    ''' Part_Of_Vc4. Example: feSlot 6 from row 4 releases near slots 3 to 5, clears far slots 6 to
    ''' 8, then pairs far slot 6 with near slot 3.
    ''' </summary>
    Private Sub AssignC4Slot(ByVal sender As System.Object, ByVal feSlot As Integer)
        Try
            Dim tmpIndex As Integer
            Dim slotCnt As Integer
            Dim pMenu1 As System.Windows.Forms.MenuItem = CType(sender, System.Windows.Forms.MenuItem)
            Dim pMenu2 As System.Windows.Forms.MenuItem = CType(pMenu1.Parent, System.Windows.Forms.MenuItem)
            Dim pContext As System.Windows.Forms.ContextMenu = pMenu2.GetContextMenu
            Dim pASlot As valrevexSlotStm16 = CType(pContext.SourceControl, valrevexSlotStm16)
            Dim dstPort As Integer
            Dim dstSlot As Integer
            Dim srcSlot As Integer

            dstPort = pMenu2.Index + 1
            dstSlot = pASlot.ClickedRow - 1
            srcSlot = feSlot

            slotCnt = 0
            For tmpIndex = dstSlot To (dstSlot + 2)
                ClearHairpinnedSlot(pASlot.Slot(tmpIndex), False)
                ClearHairpinnedSlot(PortSlotColumns(dstPort).Slot(CInt(srcSlot + slotCnt)), False)
                PortSlotColumns(dstPort).UnassignSlot(CInt(srcSlot + slotCnt), True)
                slotCnt = slotCnt + 1
            Next

            Me.PortSlotColumns(dstPort).AssignSlot(srcSlot, True, pASlot.valrevexPortIndex, dstSlot, SlotTypesSdh.Part_Of_Vc4)
            pASlot.AssignSlot(dstSlot, True, dstPort, srcSlot, SlotTypesSdh.Part_Of_Vc4)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".AssignSTS3cSlot")
        End Try
    End Sub

    ''' <summary>
    ''' Each of these four handlers only fixes the far group's first slot for AssignC4Slot.
    ''' CBW_Port_Popup chooses the handler from the group's start row.
    ''' </summary>
    Private Sub CBW_Slot3c0_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            AssignC4Slot(sender, 0)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CBW_Slot3c0_Click")
        End Try
    End Sub

    Private Sub CBW_Slot3c3_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            AssignC4Slot(sender, 3)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CBW_Slot3c3_Click")
        End Try
    End Sub

    Private Sub CBW_Slot3c6_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            AssignC4Slot(sender, 6)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CBW_Slot3c6_Click")
        End Try
    End Sub

    Private Sub CBW_Slot3c9_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            AssignC4Slot(sender, 9)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CBW_Slot3c9_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Single-slot version of AssignC4Slot. It releases the partners of the clicked slot and of far
    ''' slot feSlot, unassigns the far slot, then pairs the two as Tug3AsBulk in both directions.
    ''' The clicked slot itself is not unassigned before AssignSlot.
    ''' </summary>
    Private Sub AssignTug3Slot(ByVal sender As Object, ByVal feSlot As Integer)
        Try
            Dim pMenu1 As System.Windows.Forms.MenuItem = CType(sender, System.Windows.Forms.MenuItem)
            Dim pMenu2 As System.Windows.Forms.MenuItem = CType(pMenu1.Parent, System.Windows.Forms.MenuItem)
            Dim pContext As System.Windows.Forms.ContextMenu = pMenu2.GetContextMenu
            Dim pASlot As valrevexSlotStm16 = CType(pContext.SourceControl, valrevexSlotStm16)
            Dim dstPort As Integer = pMenu2.Index + 1
            Dim dstSlot As Integer = pASlot.ClickedRow - 1
            Dim srcSlot As Integer = feSlot

            ClearHairpinnedSlot(pASlot.Slot(dstSlot), False)
            ClearHairpinnedSlot(Me.PortSlotColumns(dstPort).Slot(srcSlot), False)
            Me.PortSlotColumns(dstPort).UnassignSlot(srcSlot, True)

            Me.PortSlotColumns(dstPort).AssignSlot(srcSlot, True, pASlot.valrevexPortIndex, dstSlot, SlotTypesSdh.Tug3AsBulk)
            pASlot.AssignSlot(dstSlot, True, dstPort, srcSlot, SlotTypesSdh.Tug3AsBulk)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".AssignTug3Slot")
        End Try
    End Sub

    ''' <summary>
    ''' Each CBW_SlotN_Click handler passes N - 1, the 0-based far slot; CBW_Port_Popup wires row n
    ''' to the handler numbered n + 1.
    ''' </summary>
    Private Sub CBW_Slot1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            AssignTug3Slot(sender, 0)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CBW_Slot1_Click")
        End Try
    End Sub

    Private Sub CBW_Slot2_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            AssignTug3Slot(sender, 1)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CBW_Slot2_Click")
        End Try
    End Sub

    Private Sub CBW_Slot3_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            AssignTug3Slot(sender, 2)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CBW_Slot3_Click")
        End Try
    End Sub

    Private Sub CBW_Slot4_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            AssignTug3Slot(sender, 3)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CBW_Slot4_Click")
        End Try
    End Sub

    Private Sub CBW_Slot5_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            AssignTug3Slot(sender, 4)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CBW_Slot5_Click")
        End Try
    End Sub

    Private Sub CBW_Slot6_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            AssignTug3Slot(sender, 5)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CBW_Slot6_Click")
        End Try
    End Sub

    Private Sub CBW_Slot7_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            AssignTug3Slot(sender, 6)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CBW_Slot7_Click")
        End Try
    End Sub

    Private Sub CBW_Slot8_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            AssignTug3Slot(sender, 7)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CBW_Slot8_Click")
        End Try
    End Sub

    Private Sub CBW_Slot9_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            AssignTug3Slot(sender, 8)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CBW_Slot9_Click")
        End Try
    End Sub

    Private Sub CBW_Slot10_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            AssignTug3Slot(sender, 9)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CBW_Slot10_Click")
        End Try
    End Sub

    Private Sub CBW_Slot11_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            AssignTug3Slot(sender, 10)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CBW_Slot11_Click")
        End Try
    End Sub

    Private Sub CBW_Slot12_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            AssignTug3Slot(sender, 11)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CBW_Slot12_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Responds to a TU mode change from a CBW port control by clearing or restoring one TU. TUs
    ''' flagged HasBeenPasted are left unchanged.
    ''' </summary>
    Private Sub tuPortModeChanged(ByVal port As Integer, ByVal vt As Integer, ByVal clear As Boolean)
        Try
            ' And joins the tests inside each group, but AndAlso joins the groups. An out-of-range
            ' port (valid range 0 to 5) or TU (valid range 0 to 20) therefore ends the test before
            ' PortTuColumns(port).TU(vt) is read.
            If (port >= 0 And port < 6) AndAlso (vt >= 0 And vt < 21) AndAlso Not (Me.PortTuColumns(port).TU(vt).HasBeenPasted) Then
                If clear = True Then
                    Me.PortTuColumns(port).UnassignTu(vt)
                Else
                    Me.PortTuColumns(port).RestoreTu(vt)
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".tuPortModeChanged")
        End Try
    End Sub


    ''' <summary>
    ''' In every slot column except the originating port, restores each slot whose Vc4 and Tug3
    ''' equal the given pair.
    ''' </summary>
    Private Sub CbwSlotRestored(ByVal portOrig As Integer, ByVal Vc4 As Integer, ByVal Tug3 As Integer, ByVal clear As Boolean)
        Try
            Dim pSlt As valrevexSlotStm16
            Dim pZts As CSlotSdh
            Dim slotIndex As Integer

            For Each pSlt In Me.PortSlotColumns
                ' Entry 0 of PortSlotColumns is Nothing and is skipped.
                If pSlt Is Nothing Then Continue For

                If pSlt.valrevexPortIndex <> portOrig Then
                    For slotIndex = 0 To pSlt.NumberOfSlots - 1
                        pZts = pSlt.Slot(slotIndex)

                        If Not pZts Is Nothing Then
                            If pZts.Vc4 = Vc4 AndAlso pZts.Tug3 = Tug3 Then
                                pSlt.RestoreSlot(slotIndex)
                            End If
                        End If
                    Next
                End If
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CbwSlotRestored")
        End Try
    End Sub

    ''' <summary>
    ''' Accepts ports 1 to 5 only, because port X has no slot column; slot is passed through
    ''' unchecked. When clear is true the slot is unassigned with False; otherwise RestoreSlot runs.
    ''' </summary>
    Private Sub CbwSlotModeChanged(ByVal port As Integer, ByVal slot As Integer, ByVal clear As Boolean)
        Try
            If (port > 0 And port < 6) Then
                If clear = True Then
                    Me.PortSlotColumns(port).UnassignSlot(slot, False)
                Else
                    Me.PortSlotColumns(port).RestoreSlot(slot)
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CbwSlotModeChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Common OnEdited target for all TU and slot columns. A False report raises nothing, so
    ''' CommittedChange only ever carries True.
    ''' </summary>
    Private Sub OnTSIEdited(ByVal IsEdited As Boolean)
        Try
            If IsEdited Then
                RaiseEvent CommittedChange(True)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".OnTSIEdited")
        End Try
    End Sub
End Class
