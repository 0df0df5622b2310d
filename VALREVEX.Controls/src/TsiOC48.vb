Imports System.ComponentModel

''' <summary>
''' One instance owns every column and every menu, so each cross-port operation (a hairpin between
''' two columns, clearing a partner, checking whether an STS is already used on another port) runs
''' through this class rather than through the columns themselves.
''' </summary>
Public Class TsiOC48
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The single object given to all seven VT columns through the ParentInfo setter; GetSTSBulk on
    ''' it gates the STS-1 items in SetAvailableSts and CBW_sts3_Popup.
    ''' </summary>
    Private m_ParentInfo As CParentInfo

    'Port Object objects (For multiple actions)
    Private PortVTColumns(6) As valrevexVtPortOC48
    ''' <summary>
    ''' Seven elements so that slot column n sits at index n, the same as its VT column; element 0
    ''' stays Nothing, so every loop over this array starts at 1.
    ''' </summary>
    Private PortSlotColumns(6) As valrevexSlotsOC48
    ''' <summary>
    ''' Like PortSlotColumns, index 0 is empty and ports A to F sit at 1 to 6, so the event wiring
    ''' and the CbwMode group index loop from 1 to GetUpperBound.
    ''' </summary>
    Private CbwPorts(6) As CBWPortOc48


    'other variables
    Private m_Sts3Type(15) As Integer


    'ERROR event
    Public Event PassError(ByVal ex As System.Exception, ByVal Comment As String)
    ''' <summary>
    ''' Raised only with True, by OnTSIEdited, whenever any VT or slot column reports an edit.
    ''' </summary>
    Public Event CommittedChange(ByVal IsEdited As Boolean)

    'Constructor
    Public Sub New()
        ' The designer creates PortX and PortA to PortF inside InitializeComponent, and the arrays
        ' below only take references to them, so the arrays must be filled after that call.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        CbwPorts(1) = Me.PortA
        CbwPorts(2) = Me.PortB
        CbwPorts(3) = Me.PortC
        CbwPorts(4) = Me.PortD
        CbwPorts(5) = Me.PortE
        CbwPorts(6) = Me.PortF

        'Set Port's VT object and Port's slot object
        Me.PortVTColumns(0) = Me.PortX
        ' The position in PortVTColumns must equal each column's valrevexPortIndex (PortX 0, PortA
        ' 1 through PortF 6, as set in the designer). Menu handlers index this array by
        ' valrevexPortIndex and by menu item position. PortSlotColumns and CbwPorts use the same
        ' numbering and leave element 0 empty.
        Me.PortVTColumns(1) = Me.PortA.PortVT
        Me.PortVTColumns(2) = Me.PortB.PortVT
        Me.PortVTColumns(3) = Me.PortC.PortVT
        Me.PortVTColumns(4) = Me.PortD.PortVT
        Me.PortVTColumns(5) = Me.PortE.PortVT
        Me.PortVTColumns(6) = Me.PortF.PortVT
        'slot array
        Me.PortSlotColumns(1) = Me.PortA.PortSlot
        Me.PortSlotColumns(2) = Me.PortB.PortSlot
        Me.PortSlotColumns(3) = Me.PortC.PortSlot
        Me.PortSlotColumns(4) = Me.PortD.PortSlot
        Me.PortSlotColumns(5) = Me.PortE.PortSlot
        Me.PortSlotColumns(6) = Me.PortF.PortSlot

        ' Loop counter for the event wiring; the VT loop uses For Each because PortVTColumns is
        ' full from 0, while the slot and CbwPort arrays are not.
        Dim i As Integer

        ' PortVTColumns(0) is PortX, so the loop below assigns cmPort to it a second time; the
        ' result is the same either way.
        Me.PortX.ContextMenu = cmPort
        ' All seven VT columns share one cmPort instance, which is why every VT menu handler
        ' recovers the clicked column from GetContextMenu().SourceControl instead of from the
        ' sender.
        For Each pPort As valrevexVtPortOC48 In Me.PortVTColumns
            'connect both context menus
            pPort.ContextMenu = cmPort
            AddHandler pPort.OnEdited, AddressOf OnTSIEdited
        Next
        ' Starts at 1 because PortX has no CBW port and no slot column; only its VT edit event is
        ' hooked, in the loop above.
        For i = 1 To CbwPorts.GetUpperBound(0)
            AddHandler CbwPorts(i).OnCbwSlotModeChanged, AddressOf CbwSlotModeChanged
            AddHandler CbwPorts(i).OnCbwSlotRestored, AddressOf CbwSlotRestored
            AddHandler CbwPorts(i).OnVtPortModeChanged, AddressOf VtPortModeChanged

            ' The slot columns report edits through the same OnTSIEdited as the VT columns, so the
            ' host gets one CommittedChange stream for both.
            AddHandler Me.PortSlotColumns(i).OnEdited, AddressOf OnTSIEdited
        Next

        ' These template items are never shown themselves, only cloned into the connect and
        ' hairpin menus. Hooking Popup and Click here, before any clone exists, is what gives
        ' every clone its handler, because MenuItem.CloneMenu copies the item's event handlers.
        AddHandler Me.CbwS3_1to4.Popup, AddressOf CbwS3_1to4_Popup
        AddHandler Me.CBW_sts3.Popup, AddressOf CBW_sts3_Popup
        AddHandler Me.CBW_Port.Popup, AddressOf CBW_Port_Popup
        AddHandler Me.CbwS3_1to4a.Click, AddressOf CbwS3_STS12_Click
        AddHandler Me.CBW_sts3a.Click, AddressOf CBW_sts3a_Click
        AddHandler Me.CBW_sts1.Click, AddressOf CBW_sts1_Click

    End Sub

#Region "Program Accessable Properties"
    ''' <summary>
    ''' Hands the same object to all seven VT columns; the slot columns and CbwPorts are not given
    ''' it here.
    ''' </summary>
    Public WriteOnly Property ParentInfo() As CParentInfo
        Set(ByVal Value As CParentInfo)
            Me.m_ParentInfo = Value
            Me.PortX.ParentInfo = Me.m_ParentInfo
            Me.PortA.ParentInfo = Me.m_ParentInfo
            Me.PortB.ParentInfo = Me.m_ParentInfo
            Me.PortC.ParentInfo = Me.m_ParentInfo
            Me.PortD.ParentInfo = Me.m_ParentInfo
            Me.PortE.ParentInfo = Me.m_ParentInfo
            Me.PortF.ParentInfo = Me.m_ParentInfo
        End Set
    End Property

#End Region

#Region "Program Accessable Functions"
    'Call this procedure to reset the colors to their original frame color
    Public Sub RefreshPortView()
        '******************************************************
        'Purpose: Reset the entire screen to original color
        'Take in: Void
        'Return: Void
        'Calls: Port colum's RefreshView
        '******************************************************
        Dim pColumn As valrevexVtPortOC48
        ' Loop index for the slot columns, which start at 1 because element 0 is empty.
        Dim PortIndex As Integer
        ' An exception from any column's RefreshView ends the whole refresh silently, and the
        ' columns after it keep their current colours.
        Try

            'reset the vt columns
            For Each pColumn In Me.PortVTColumns
                pColumn.RefreshView()
            Next

            'reset the slot columns
            For PortIndex = 1 To Me.PortSlotColumns.GetUpperBound(0)
                Me.PortSlotColumns(PortIndex).RefreshView()
            Next

        Catch ex As Exception
            Return
        End Try
    End Sub

    ''' <summary>
    ''' Puts the shared ParentInfo data and the STS-3 type table back to their starting state, so
    ''' that the next popups see everything as free again.
    ''' </summary>
    Public Sub ResetInfo()
        '******************************************************
        'Purpose: Reset CParentInfo PortAssignInfo objects
        'Take in: Void
        'Return: Void
        'Calls: Port colum's ParentInfo.Reset
        '******************************************************
        Dim pColumn As valrevexVtPortOC48
        ' Loop index for the slot columns, 1 to 6.
        Dim PortIndex As Integer

        'in the unlikely event they are re-created, set them anyway
        For Each pColumn In Me.PortVTColumns
            ' All VT columns normally hold the same ParentInfo object, so Reset can run on it up
            ' to seven times; the Nothing check covers columns that never received one.
            If pColumn.ParentInfo IsNot Nothing Then
                pColumn.ParentInfo.Reset()
            End If
        Next

        'slot array
        For PortIndex = 1 To Me.PortSlotColumns.GetUpperBound(0)
            ' Slot columns get ParentInfo from outside this class, so it can be Nothing here and
            ' is skipped in that case.
            If Me.PortSlotColumns(PortIndex).ParentInfo IsNot Nothing Then
                Me.PortSlotColumns(PortIndex).ParentInfo.Reset()
            End If
        Next

        'reset SetSts3TypeIsSts1
        If Not m_Sts3Type Is Nothing Then
            ' m_Sts3Type is a fixed 16-element array, so the Nothing test always passes. Zeroing
            ' it makes every STS-3 look like a plain STS-1 group again: SetAvailableSts no longer
            ' blocks on type 2 or 3, and ConnectCbwSlot_Popup builds each group from the
            ' non-STS-12c template.
            Array.Clear(m_Sts3Type, 0, m_Sts3Type.Length)
        End If
    End Sub

#End Region

#Region "Program Properties"
    ''' <summary>
    ''' The getter reads only PortX (column 0), while the setter writes all seven VT columns, so the
    ''' value is expected to be the same on every column.
    ''' </summary>
    <Category("_VistaNET"), _
        DefaultValue(0), _
        Description("The subscription group index for VTPort datapoint") _
        > Public Property valrevexVtPortGrpIndex() As Integer
        Get
            ' Column 0 is PortX itself rather than a PortVT child, and it is always present.
            Return Me.PortVTColumns(0).valrevexGrpIndex
        End Get
        Set(ByVal Value As Integer)

            For Each pColumn As valrevexVtPortOC48 In Me.PortVTColumns
                pColumn.valrevexGrpIndex = Value
            Next

        End Set
    End Property

    <Category("_VistaNET"), _
        DefaultValue(0), _
        Description("The subscription group index for Slot datapoint") _
        > Public Property valrevexSlotGrpIndex() As Integer
        Get
            ' Reads slot column 1 (port A) as the representative; index 0 of PortSlotColumns is
            ' empty and cannot be used.
            Return Me.PortSlotColumns(1).valrevexGrpIndex
        End Get
        Set(ByVal Value As Integer)

            ' Writes slot columns 1 to 6 only.
            For i As Integer = 1 To Me.PortSlotColumns.GetUpperBound(0)
                Me.PortSlotColumns(i).valrevexGrpIndex = Value
            Next

        End Set
    End Property
    <Category("_VistaNET"), _
            DefaultValue(0), _
            Description("The subscription group index for CbwModes datapoint") _
            > Public Property valrevexCbwModeGrpIndex() As Integer
        Get
            ' Reads the combo of CbwPorts(1) as the representative value for all six CBW ports.
            Return Me.CbwPorts(1).CbwCombo.valrevexGrpIndex
        End Get
        Set(ByVal Value As Integer)

            ' Sets the group index on each of the six CBW port combos.
            For i As Integer = 1 To Me.CbwPorts.GetUpperBound(0)
                Me.CbwPorts(i).CbwCombo.valrevexGrpIndex = Value
            Next

        End Set
    End Property
    ''' <summary>
    ''' Selects which configuration image the VT columns show; the getter reads column 0 and the
    ''' setter pushes the value to all seven VT columns.
    ''' </summary>
    <Category("_VistaNET"), _
        DefaultValue(0), _
        Description("Identifies the location of the configuration image - Main or Backup") _
        > Public Property valrevexConfigTab() As valrevexVtPortOC48.ConfigTabs
        Get
            ' Column 0 stands for all seven, because the setter keeps them in step.
            Return Me.PortVTColumns(0).ConfigTab
        End Get
        Set(ByVal Value As valrevexVtPortOC48.ConfigTabs)

            For i As Integer = 0 To Me.PortVTColumns.GetUpperBound(0)
                Me.PortVTColumns(i).ConfigTab = Value
            Next

        End Set
    End Property

#End Region

    ''' <summary>
    ''' Records a type code for one of 16 STS-3 groups and forwards it to every slot column (1 to 6)
    ''' and every VT column (0 to 6). In this class the code is read back by SetAvailableSts (2 or
    ''' more disables, 3 at index 0 disables everything), ConnectCbwSlot_Popup (3 at i*4 means an
    ''' STS-12c group) and CbwS3_1to4_Popup (2 means STS-3c). Example: SetSts3TypeIsSts1(5, 2) sets
    ''' m_Sts3Type(5) = 2, so under group 1 (StsIndex 4) the second entry, STS-3 #6, becomes an
    ''' STS-3c item.
    ''' </summary>
    Public Sub SetSts3TypeIsSts1(ByVal sts3Index As Integer, ByVal Sts3Type As Integer)
        Try

            ' Indexes outside 0 to 15 would be past the end of m_Sts3Type(15), so they are ignored
            ' with no error and nothing is forwarded.
            If sts3Index < 0 Or sts3Index > 15 Then
                Exit Sub
            End If


            ' The local copy is stored before the columns are updated, so the popups see the new
            ' type even if a column's SetSts3Type throws; that exception is swallowed below.
            Me.m_Sts3Type(sts3Index) = Sts3Type

            Dim iCol As Integer
            'slot array
            For iCol = 1 To Me.PortSlotColumns.GetUpperBound(0)
                Me.PortSlotColumns(iCol).SetSts3Type(sts3Index, Sts3Type)
            Next

            Dim iPort As Integer
            'Vt array
            For iPort = 0 To Me.PortVTColumns.GetUpperBound(0)
                Me.PortVTColumns(iPort).SetSts3Type(sts3Index, Sts3Type)
            Next

        Catch
            'Do Nothing
        End Try
    End Sub

#Region "Popup Port index"
    ''''''''''''''''''''''''''''''''''''''''''''''
    '''''Create the popup menu for column 0:
    '''''''''''''''''''''''''''''''''''''''''''''

    Private Sub cmPort_Popup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmPort.Popup
        ' Sets the labels and enablement of the top-level VT menu for the row that was
        ' right-clicked; the submenus fill themselves in their own Popup handlers.
        Try

            Dim pTsi As valrevexVtPortOC48 = DirectCast(Me.cmPort.SourceControl, valrevexVtPortOC48)
            ' ClickedRow is 1-based and goes into the labels unchanged; the click handlers
            ' subtract one to get the VT index. For row 5 the VT items read "Clear <short>,1,5".
            Dim Row As Integer = pTsi.ClickedRow
            ' GetCbwLetter with True gives the long port label used on the whole-port items; with
            ' False it gives the short form used inside the VT labels.
            Dim strCBW As String = PortSlotColumn.GetCbwLetter(pTsi.valrevexPortIndex, True)
            Dim strCbwShort As String = PortSlotColumn.GetCbwLetter(pTsi.valrevexPortIndex, False)
            ' Despite its name, onBus is True for every state except OnBusVtUnassignedCell, so the
            ' whole-port Connect and Hairpin items below are enabled only while the column is in
            ' that state.
            Dim onBus As Boolean = Not (pTsi.State = DropPortState.OnBusVtUnassignedCell)

            Me.ClearVt.Text = "Clear " & _
                strCbwShort & ",1," & Row
            Me.ClearVt.Enabled = True

            Me.ConnectVT.Text = "Connect " & _
                strCbwShort & ",1," & Row & " to"


            Me.ConnectVT.Enabled = True

            Me.HpVt.Text = "Hairpin " & _
                strCbwShort & ",1," & Row & " to"
            Me.HpVt.Enabled = True

            Me.ClearPort.Text = "Clear " & strCBW
            Me.ClearPort.Enabled = True

            Me.ConnectPort.Text = "Connect " & strCBW & " to"
            ' A whole-port connect assigns all 28 VTs at once, so it is offered only in the
            ' OnBusVtUnassignedCell state; a single VT can be connected from any state.
            Me.ConnectPort.Enabled = Not onBus

            Me.HpPort.Text = "Hairpin " & strCBW & " to"
            Me.HpPort.Enabled = Not onBus
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Popup")
        End Try

    End Sub
    ''' <summary>
    ''' Builds the tree STS-3 (4 items), then STS-1 (3 each), then VT items, on the first popup
    ''' only, and then recomputes enablement on every popup.
    ''' </summary>
    Private Sub ConnectVT_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectVT.Popup
        Dim pMenu As MenuItem
        Dim index As Integer
        Try


            ' A count of one means only the designer's template child is present, so the tree has
            ' not been expanded yet; later popups skip this block and reuse the cloned tree.
            If Me.ConnectVT.MenuItems.Count <= 1 Then
                If Me.sts3_1.MenuItems.Count <= 1 Then
                    ' The click handler goes onto the first STS-1 entry's VT items before it is
                    ' cloned, so both cloned STS-1 entries and, through the STS-3 clones, all 12
                    ' STS-1 entries carry it.
                    For Each pMenu In Me.sts3_1.MenuItems(0).MenuItems
                        AddHandler pMenu.Click, AddressOf ConnectVT_Click
                    Next

                    ' The STS-1 level must be complete (three entries) before sts3_1 is cloned
                    ' below; otherwise each cloned STS-3 would hold only one STS-1.
                    For iSts As Integer = 0 To 2
                        If iSts > 0 Then
                            Me.sts3_1.MenuItems.Add(Me.sts1_1.CloneMenu())
                        End If

                        ' Item positions are what the click handler decodes (the STS-1 index and
                        ' the STS-3 index), so only the text differs between clones.
                        Me.sts3_1.MenuItems(iSts).Text = "STS-1 #" & (iSts + 1)

                    Next
                End If

                For iSts As Integer = 0 To 3
                    If iSts > 0 Then
                        ' Three clones added after the template give items 0 to 3, labelled STS-3
                        ' #1 to #4.
                        Me.ConnectVT.MenuItems.Add(Me.sts3_1.CloneMenu())
                    End If

                    Me.ConnectVT.MenuItems(iSts).Text = "STS-3 #" & (iSts + 1)
                Next
            End If

            ' Runs on every popup, because assignments made since the last popup change which
            ' STS-1 entries and VTs are free.
            SetAvailableSts(Me.ConnectVT)

        
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ConnectVT_Popup")
        End Try
    End Sub
    ''' <summary>
    ''' Builds the whole-port connect tree, STS-3 (4 items) then STS-1 (3 each), once, then
    ''' recomputes enablement on every popup; the STS-1 items are the click targets here and have no
    ''' VT children.
    ''' </summary>
    Private Sub ConnectPort_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectPort.Popup
        Try


            If Me.ConnectPort.MenuItems.Count <= 1 Then
                If Me.Sts3.MenuItems.Count <= 1 Then
                    For i As Integer = 0 To 2
                        If i > 0 Then
                            Me.Sts3.MenuItems.Add(Me.sts1.CloneMenu())
                        End If

                        Me.Sts3.MenuItems(i).Text = "STS-1 #" & (i + 1)

                        If i = 0 Then
                            ' The handler is attached to item 0 while i is 0, before the clones at
                            ' i = 1 and 2 are made from sts1, so all three STS-1 entries, and the
                            ' STS-3 clones made from Sts3 afterwards, carry ConnectPort_Click.
                            AddHandler Me.Sts3.MenuItems(i).Click, AddressOf ConnectPort_Click
                        End If
                    Next
                End If

                For i_Sts As Integer = 0 To 3
                    If i_Sts > 0 Then
                        ' Copies Sts3 with its three STS-1 entries, giving four STS-3 groups with
                        ' 12 clickable items in all.
                        Me.ConnectPort.MenuItems.Add(Me.Sts3.CloneMenu())
                    End If

                    Me.ConnectPort.MenuItems(i_Sts).Text = "STS-3 #" & (i_Sts + 1)
                Next
            End If

            ' Enablement is recomputed on every popup, not cached with the tree.
            SetAvailableSts(Me.ConnectPort)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ConnectPort_Popup")
        End Try
    End Sub

    ''' <summary>
    ''' Walks four STS-3 items and their three STS-1 children each, disabling what is taken. Index
    ''' counts STS-1 entries in order (i*3 + j) for GetSTSBulk and moves by 3 when a whole STS-3 is
    ''' skipped, so it stays aligned; for i = 2, j = 1 it is 7 whether or not the first two STS-3s
    ''' were enabled. The method serves both the VT and the whole-port trees: it tells them apart by
    ''' whether an STS-1 item has children.
    ''' </summary>
    Private Sub SetAvailableSts(ByVal menu As MenuItem)
        Dim Index As Integer = 0

        For i As Integer = 0 To 3
            Dim menuSTS3 As MenuItem = menu.MenuItems(i)

            'if an STS-12c is configured, then disable all STS-3's
            menuSTS3.Enabled = (Not (Me.m_Sts3Type(0) = 3)) And (Me.m_Sts3Type(i) < 2)

            If menuSTS3.Enabled Then
                For j As Integer = 0 To 2
                    Dim menuSTS1 As MenuItem = menuSTS3.MenuItems(j)
                    'if an STS-1 SPE is connected to port from VMIOC48
                    'or any STS-1 of the STS-3 has been set as an STS-1 SPE
                    'on the parent, then disable the parent and all children
                    menuSTS1.Enabled = Not m_ParentInfo.GetSTSBulk(Index)

                    If menuSTS1.Enabled Then
                        ' In the VT tree each STS-1 item has VT children and is checked VT by VT;
                        ' in the port tree it has none and is checked as a whole with StsUsed.
                        Dim bCheckChildren As Boolean = menuSTS1.IsParent
                        ' 28 flags, one per VT position 0 to 27, passed to VtsUsedForSts for every
                        ' column in turn.
                        Dim sts1Vts(27) As Boolean

                        For Each pPort As valrevexVtPortOC48 In Me.PortVTColumns
                            If bCheckChildren Then
                                ' Only a Fail_OnBus result acts here: it disables every VT child
                                ' of this STS-1 and stops the per-VT check. Any other result lets
                                ' the loop go on to the next column.
                                Select Case pPort.VtsUsedForSts(i, j, sts1Vts)
                                    Case SetResult.Fail_OnBus
                                        For Each pItem As MenuItem In menuSTS1.MenuItems
                                            pItem.Enabled = False
                                        Next
                                        bCheckChildren = False
                                        Exit For
                                End Select
                            ElseIf pPort.StsUsed(i, j) Then
                                menuSTS1.Enabled = False
                                Exit For
                            End If
                        Next

                        If bCheckChildren Then
                            ' Maps flag k straight to VT child k, so the VT template must hold at
                            ' least 28 items.
                            For k As Integer = 0 To sts1Vts.GetUpperBound(0)
                                menuSTS1.MenuItems(k).Enabled = Not sts1Vts(k)
                            Next
                        End If
                    End If

                    ' Advances even when this STS-1 was disabled, keeping Index equal to i*3 + j +
                    ' 1 for the next entry.
                    Index += 1
                Next
            Else
                ' Skips the three STS-1 positions of a disabled STS-3 so GetSTSBulk keeps seeing
                ' the right number.
                Index += 3
            End If
        Next
    End Sub

    ''' <summary>
    ''' Builds the single-VT hairpin tree, far port then far VT, once, and recomputes enablement on
    ''' every popup.
    ''' </summary>
    Private Sub HpVT_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles HpVt.Popup
        Dim pMenu As MenuItem
        Dim index As Integer

        Try


            ' Before the first expansion the menu holds only the designer item at position 0,
            ' which stands for column 0 (PortX); its label is not set here.
            If Me.HpVt.MenuItems.Count <= 1 Then

                ' The handler goes onto position 0's VT items before hp1 is cloned, so every far
                ' port's VT items carry HpVt_Click.
                For Each pMenu In Me.HpVt.MenuItems(0).MenuItems
                    AddHandler pMenu.Click, AddressOf HpVt_Click
                Next

                ' Appends ports 1 to 6, so menu position n matches PortVTColumns(n); HpVt_Click
                ' and SetAvailablePorts both use that position as the far column index.
                For index = 1 To 6
                    Me.HpVt.MenuItems.Add(Me.hp1.CloneMenu())

                    Me.HpVt.MenuItems(index).Text = PortSlotColumn.GetCbwLetter(index, True)

                Next
            End If

            ' True asks SetAvailablePorts to check the far ports VT by VT, because this is a
            ' single-VT hairpin.
            SetAvailablePorts(Me.HpVt, True)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".HpVT_Popup")
        End Try
    End Sub
    ''' <summary>
    ''' Builds the whole-port hairpin list once: position 0 for column 0 and positions 1 to 6 cloned
    ''' from HpX, each clickable with no children.
    ''' </summary>
    Private Sub HpPort_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles HpPort.Popup
        Dim pMenu As MenuItem
        Dim index As Integer

        Try


            If Me.HpPort.MenuItems.Count <= 1 Then

                ' At this point the menu holds only its designer item, so this hooks that single
                ' item before it is used as the clone source.
                For Each pMenu In Me.HpPort.MenuItems
                    AddHandler pMenu.Click, AddressOf HpPort_Click
                Next

                For index = 1 To 6
                    Me.HpPort.MenuItems.Add(Me.HpX.CloneMenu())

                    ' Position n is labelled with port n's long name and stands for
                    ' PortVTColumns(n).
                    Me.HpPort.MenuItems(index).Text = PortSlotColumn.GetCbwLetter(index, True)

                Next
            End If

            ' False means whole-port rules: a far port is offered only if its entire VT column is
            ' free.
            SetAvailablePorts(Me.HpPort, False)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".HpPort_Popup")
        End Try
    End Sub
    ''' <summary>
    ''' Enables far-port items by position (item i is VT column i) for both hairpin menus. The
    ''' source column and any port in None, OC12c or OC3c mode are always disabled; a port in the
    ''' OC12 to OC48 range is disabled unless its VtOnSlot1Set flag is on, and only then do the
    ''' state rules apply.
    ''' </summary>
    Private Sub SetAvailablePorts(ByVal menu As MenuItem, ByVal CheckVts As Boolean)
        ' The context menu is reached through the passed item, because this method serves both
        ' HpVt and HpPort, which hang under the same cmPort.
        Dim pTsi As valrevexVtPortOC48 = DirectCast(menu.GetContextMenu().SourceControl, valrevexVtPortOC48)

        ' Runs over all seven columns, so both hairpin menus must hold exactly seven items by now,
        ' which the popups guarantee before calling here.
        For i As Integer = 0 To Me.PortVTColumns.GetUpperBound(0)

            ' A port cannot be hairpinned to itself.
            If pTsi.valrevexPortIndex = i Then
                menu.MenuItems(i).Enabled = False
            ElseIf Me.PortVTColumns(i).CbwMode = CbwModes.None _
                OrElse Me.PortVTColumns(i).CbwMode = CbwModes.OC12c _
                OrElse Me.PortVTColumns(i).CbwMode = CbwModes.OC3c Then
                menu.MenuItems(i).Enabled = False
            ElseIf Not Me.PortVTColumns(i).VtOnSlot1Set AndAlso _
                    (Me.PortVTColumns(i).CbwMode >= CbwModes.OC12 And _
                    Me.PortVTColumns(i).CbwMode <= CbwModes.OC48) Then
                ' The OC12 to OC48 test uses >= and <= on CbwModes, so it relies on those members
                ' being declared in ascending order between OC12 and OC48.
                menu.MenuItems(i).Enabled = False
            ElseIf Not CheckVts Then
                ' A whole-port hairpin needs the far column to be in OnBusVtUnassignedCell. A
                ' single VT also accepts VtUnassignedCell, and in that case each far VT that is
                ' already assigned is greyed out.
                menu.MenuItems(i).Enabled = (Me.PortVTColumns(i).State = DropPortState.OnBusVtUnassignedCell)
            Else
                menu.MenuItems(i).Enabled = (Me.PortVTColumns(i).State = DropPortState.OnBusVtUnassignedCell) Or _
                        (Me.PortVTColumns(i).State = DropPortState.VtUnassignedCell)

                ' Each VT child j of far port i is greyed out when that far VT is already
                ' assigned, so a hairpin can land only on a free VT.
                If menu.MenuItems(i).Enabled Then
                    For j As Integer = 0 To menu.MenuItems(i).MenuItems.Count - 1
                        menu.MenuItems(i).MenuItems(j).Enabled = Not Me.PortVTColumns(i).VT(j).Assigned
                    Next
                End If
            End If
        Next
    End Sub

#End Region

#Region "slot Configuration"
    '******************************************************
    'Purpose: Create Popup Active menu for all types of Slots
    '******************************************************
    Private Sub cmSlotConfig_Popup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmSlotConfig.Popup
        ' Sets up the slot menu for the right-clicked row: clear items, the Structure submenu and
        ' the Connect and Hairpin labels, according to slot position, port CbwMode and the slot's
        ' current type.
        Dim RawSlot, Slot As Integer
        Dim Available As Boolean
        Try
            Dim strCBW As String

            Dim pTsi As valrevexSlotsOC48 = DirectCast(Me.cmSlotConfig.SourceControl, valrevexSlotsOC48)
            strCBW = PortSlotColumn.GetCbwLetter(pTsi.valrevexPortIndex, True)

            'windows - Array goes from 0 to 11 rows.  They want it to go from 1 to 12
            Slot = pTsi.ClickedRow - 1
            RawSlot = pTsi.ClickedRow
            ' Every slot is treated as available except slot 0 while it is still UnassignedSts1
            ' (VT-structured). Example: right-clicking row 1 of such a port gives Slot 0 and
            ' Available False, so Clear, Connect and Hairpin are all disabled, while row 2 (Slot
            ' 1) is available whatever its type.
            Available = ((Slot > 0) Or (pTsi.Slot(Slot).SlotType <> SlotTypes.UnassignedSts1))


            Me.ClearCbwPort.Text = "Clear " & strCBW

            Me.ClearCbwPort.Enabled = Available

            ' Ports in OC12c or OC3c mode carry a single concatenated SPE, so there is no per-slot
            ' structure and no per-slot clear.
            If pTsi.CbwMode = CbwModes.OC12c OrElse pTsi.CbwMode = CbwModes.OC3c Then
                Me.StructureCBW.Visible = False
                Me.StructureCBW.Enabled = False

                Me.ClearCbwSlot.Visible = False
                Me.ClearCbwSlot.Enabled = False
                Me.sep4.Visible = False

            Else
                Me.StructureCBW.Visible = True
                ' Structure can only be changed at the first slot of each group of three (0, 3, 6,
                ' ...), where STS-3c groups begin.
                Me.StructureCBW.Enabled = ((Slot Mod 3) = 0)
                Me.StructureCBW.Text = strCBW & ", Slot " & RawSlot & " Structure"


                Me.sep4.Visible = True
                Me.ClearCbwSlot.Visible = True
                Me.ClearCbwSlot.Text = "Clear " & strCBW & " Slot " & RawSlot

                Me.ClearCbwSlot.Enabled = Available
            End If

            If Me.StructureCBW.Enabled Then
                ' The check marks show the slot's current type; the Enabled flags that follow
                ' control which types can be chosen.
                Me.STS1vt.Checked = (pTsi.Slot(Slot).SlotType = SlotTypes.UnassignedSts1)

                ' STS1vt is always available for slot 1, but not for the second
                Me.STS1vt.Enabled = (Slot = 0)

                Me.STS1bulk.Checked = (pTsi.Slot(Slot).SlotType = SlotTypes.bulkSPE)
                ' Bulk SPE is chosen at group starts only, the same rule as the Structure item
                ' itself.
                Me.STS1bulk.Enabled = ((Slot Mod 3) = 0)

                Me.PartOfSTS3c.Checked = (pTsi.Slot(Slot).SlotType = SlotTypes.OC3C)
                ' Slot 3 (row 4) of an OC18 port cannot start an STS-3c; the Or inside Not is a
                ' plain Boolean And of the two tests.
                Me.PartOfSTS3c.Enabled = ((Slot Mod 3) = 0) AndAlso _
                    Not ((Slot = 3) And (pTsi.CbwMode = CbwModes.OC18))
                ' Labels are 1-based: for Slot 3 the text reads "with slots 5 to 6", the clicked
                ' row 4 being the first of the three.
                Me.PartOfSTS3c.Text = "Part of STS-3c SPE (with slots " & _
                    Slot + 2 & " to " & Slot + 3 & ")"

                Me.PartOfSTS12c.Checked = (pTsi.Slot(Slot).SlotType = SlotTypes.OC12C)
                ' An STS-12c can start only at slot 0, 12, 24 or 36 and only on OC36 or OC48
                ' ports.
                Me.PartOfSTS12c.Enabled = ((Slot Mod 12) = 0) _
                        AndAlso ((pTsi.CbwMode = CbwModes.OC36) Or (pTsi.CbwMode = CbwModes.OC48))
                Me.PartOfSTS12c.Text = "Part of STS-12c SPE (with slots " & _
                    Slot + 2 & " to " & Slot + 12 & ")"
            Else
                ' When Structure is disabled the check marks are forced off, so the labels below
                ' fall back to a single-slot range.
                Me.PartOfSTS3c.Checked = False
                Me.PartOfSTS12c.Checked = False
            End If

            If Me.PartOfSTS12c.Checked Then
                ' A 12-slot group is shown as RawSlot to RawSlot + 11, e.g. "Slots 13-24" for row
                ' 13.
                Me.ConnectCBW.Text = "Connect " & strCBW & ", Slots " & RawSlot & "-" & (RawSlot + 11) & " to"
                Me.HairpinCBW.Text = "Hairpin " & strCBW & ", Slots " & RawSlot & "-" & (RawSlot + 11) & " to"
            ElseIf Me.PartOfSTS3c.Checked Then
                Me.ConnectCBW.Text = "Connect " & strCBW & ", Slots " & RawSlot & "-" & (RawSlot + 2) & " to"
                Me.HairpinCBW.Text = "Hairpin " & strCBW & ", Slots " & RawSlot & "-" & (RawSlot + 2) & " to"
            Else
                Me.ConnectCBW.Text = "Connect " & strCBW & ", Slot " & RawSlot & " to"
                Me.HairpinCBW.Text = "Hairpin " & strCBW & ", Slot " & RawSlot & " to"
            End If
            Me.ConnectCBW.Enabled = Available
            ' Hairpin is offered for rows 1 to 12 only; HasMatchingSlots and CBW_Port_Popup
            ' likewise ignore far slots past index 11.
            Me.HairpinCBW.Enabled = Available And (Slot < 12)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".cmSlotConfig_Popup")
        End Try
    End Sub

    '******************************************************
    'Purpose: Connect/Hairpin menu by STS3 in CBW
    '******************************************************
    Private Sub ConnectCbwSlot_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectCBW.Popup
        ' Rebuilds the Connect submenu on every popup as four items covering STS-3 groups #1-4,
        ' #5-8, #9-12 and #13-16. The first entry of each group in m_Sts3Type decides which
        ' template is used and how the item is enabled.
        Dim pMenu As MenuItem
        Dim pCM As ContextMenu
        Dim pTsi As valrevexSlotsOC48
        Dim Slot As Integer
        Dim StsIndex As Integer
        Dim index As Integer
        Dim TestSlot As C_Slot

        Try


            pMenu = DirectCast(sender, MenuItem)
            pCM = pMenu.GetContextMenu
            pTsi = DirectCast(pCM.SourceControl(), valrevexSlotsOC48)
            '    'windows - Array goes from 0 to 11 rows.  They want it to go from 1 to 12
            Slot = pTsi.ClickedRow - 1

            ' Cleared each time because the group types in m_Sts3Type, and so the templates to
            ' use, can change between popups.
            Me.ConnectCBW.MenuItems.Clear()

            Dim STS3Start As Integer = 0

            For i As Integer = 0 To 3
                ' STS3Start is 0, 4, 8 or 12 and is both the m_Sts3Type entry tested and the Sts3
                ' value stored by CbwS3_STS12_Click.
                STS3Start = (i * 4)

                'Assume CBW is sts1
                If (Me.m_Sts3Type(STS3Start) = 3) Then

                    ' A type-3 group is offered as one STS-12c item, which CbwS3_STS12_Click
                    ' handles directly.
                    Me.ConnectCBW.MenuItems.Add(Me.CbwS3_1to4a.CloneMenu())
                    ' Only a slot already structured as OC12C can connect to an STS-12c group.
                    Me.ConnectCBW.MenuItems(i).Enabled = (pTsi.Slot(Slot).SlotType = SlotTypes.OC12C)

                    'if an STS-12c SPE is available
                    If Me.ConnectCBW.MenuItems(i).Enabled Then
                        ' Disables the group if any slot column already holds an OC12C slot whose
                        ' Sts3 is this group's start. The Exit For leaves only the slot loop, but
                        ' once False the flag stays False for the remaining ports.
                        For CbwPort As Integer = 1 To Me.PortSlotColumns.GetUpperBound(0)
                            For CbwSlot As Integer = 0 To Me.PortSlotColumns(CbwPort).NumberOfRows - 1
                                TestSlot = Me.PortSlotColumns(CbwPort).Slot(CbwSlot)
                                If TestSlot.SlotType = SlotTypes.OC12C Then
                                    If TestSlot.Sts3 = STS3Start Then
                                        Me.ConnectCBW.MenuItems(i).Enabled = False
                                        Exit For
                                    End If
                                End If
                            Next

                        Next
                    End If

                Else
                    ' Any other group opens CbwS3_1to4_Popup for its four STS-3s; the item is
                    ' disabled when the clicked slot is OC12C or still UnassignedSts1.
                    Me.ConnectCBW.MenuItems.Add(Me.CbwS3_1to4.CloneMenu())
                    Me.ConnectCBW.MenuItems(i).Enabled = Not ((pTsi.Slot(Slot).SlotType = SlotTypes.OC12C) OrElse (pTsi.Slot(Slot).SlotType = SlotTypes.UnassignedSts1))
                End If
                Me.ConnectCBW.MenuItems(i).Text = "STS-3 #" & (STS3Start + 1) & "-" & (STS3Start + 4)
            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ConnectCbwSlot_Popup")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the four STS-3 entries under one group on each popup. The group's position under
    ''' ConnectCBW times 4 gives the first STS-3 index, e.g. group 2 gives StsIndex 8 and entries
    ''' STS-3 #9 to #12.
    ''' </summary>
    Private Sub CbwS3_1to4_Popup(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim pMenu As MenuItem
        Dim pCM As ContextMenu
        Dim pTsi As valrevexSlotsOC48
        Dim index, Slot, StsIndex As Integer
        Dim TestSlot As C_Slot

        Try

            pMenu = DirectCast(sender, MenuItem)
            pCM = pMenu.GetContextMenu
            pTsi = DirectCast(pCM.SourceControl(), valrevexSlotsOC48)
            'windows - Array goes from 0 to 11 rows.  They want it to go from 1 to 12
            Slot = pTsi.ClickedRow - 1
            pMenu.MenuItems.Clear()
            StsIndex = (pMenu.Index * 4)

            For index = 0 To 3

                ' Type 2 marks that STS-3 as an STS-3c, which is offered as a single item handled
                ' by CBW_sts3a_Click.
                If Me.m_Sts3Type(StsIndex + index) = 2 Then
                    pMenu.MenuItems.Add(Me.CBW_sts3a.CloneMenu())
                    ' Only a slot structured as OC3C can take an STS-3c, and only if no slot
                    ' column already holds an OC3C slot with that Sts3 value.
                    pMenu.MenuItems(index).Enabled = (pTsi.Slot(Slot).SlotType = SlotTypes.OC3C)
                    If pMenu.MenuItems(index).Enabled Then
                        For CbwPort As Integer = 1 To Me.PortSlotColumns.GetUpperBound(0)
                            For CbwSlot As Integer = 0 To Me.PortSlotColumns(CbwPort).NumberOfRows - 1
                                TestSlot = Me.PortSlotColumns(CbwPort).Slot(CbwSlot)
                                If TestSlot.SlotType = SlotTypes.OC3C Then

                                    If TestSlot.Sts3 = (StsIndex + index) Then

                                        pMenu.MenuItems(index).Enabled = False
                                        Exit For

                                    End If
                                End If
                            Next

                        Next
                    End If
                Else
                    ' A plain STS-3 opens CBW_sts3_Popup for its three STS-1s; it is enabled only
                    ' when the clicked slot is a bulk SPE.
                    pMenu.MenuItems.Add(Me.CBW_sts3.CloneMenu())
                    pMenu.MenuItems(index).Enabled = (pTsi.Slot(Slot).SlotType = SlotTypes.bulkSPE)
                End If
                pMenu.MenuItems(index).Text = "STS-3 #" & (StsIndex + index + 1)
            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".CbwS3_1to4_Popup")
        End Try
    End Sub

    ''' <summary>
    ''' Fills the three STS-1 entries under one STS-3. StsIndex combines the STS-3's position with
    ''' its group's position, e.g. group 0, entry 2 gives StsIndex 2, and STS-1 #2 then looks up
    ''' GetSTSBulk(2*3 + 1) = GetSTSBulk(7).
    ''' </summary>
    Private Sub CBW_sts3_Popup(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim pMenu As MenuItem
        Dim pCM As ContextMenu
        Dim pmenuS3 As MenuItem
        Dim pTsi As valrevexSlotsOC48
        Dim index, Slot, StsIndex As Integer

        Try

            pmenuS3 = DirectCast(sender, MenuItem)
            pMenu = DirectCast(pmenuS3.Parent, MenuItem)
            pCM = pMenu.GetContextMenu
            pTsi = DirectCast(pCM.SourceControl(), valrevexSlotsOC48)
            Slot = pTsi.ClickedRow - 1
            pmenuS3.MenuItems.Clear()
            StsIndex = pmenuS3.Index + (pMenu.Index * 4)

            For index = 0 To 2
                pmenuS3.MenuItems.Add(Me.CBW_sts1.CloneMenu())
                pmenuS3.MenuItems(index).Text = "STS-1 #" & (index + 1)
                ' An STS-1 can only be connected from a slot structured as a bulk SPE.
                pmenuS3.MenuItems(index).Enabled = (pTsi.Slot(Slot).SlotType = SlotTypes.bulkSPE)

                If pmenuS3.MenuItems(index).Enabled Then

                    'Check SlotsAvailable for matching STS-1
                    If StsIndex < 4 AndAlso Me.m_ParentInfo IsNot Nothing Then
                        ' For the first four STS-3s, a True from GetSTSBulk keeps the STS-1
                        ' enabled and False disables it; STS-3 #5 and above, or a missing
                        ' ParentInfo, skip this check.
                        pmenuS3.MenuItems(index).Enabled = Me.m_ParentInfo.GetSTSBulk(StsIndex * 3 + index)
                    End If

                    If pmenuS3.MenuItems(index).Enabled Then
                        For pPort As Integer = 1 To Me.PortSlotColumns.GetUpperBound(0)
                            ' An STS-1 already used by any slot column is disabled, so the same
                            ' STS-1 is never connected twice.
                            If Me.PortSlotColumns(pPort).StsUsed(StsIndex, index) Then
                                pmenuS3.MenuItems(index).Enabled = False
                                Exit For
                            End If
                        Next
                    End If
                End If
            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".CBW_sts3_Popup")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the hairpin port list on every popup with one item per slot port A to F, at
    ''' position CbwPort, which maps to PortSlotColumns(CbwPort + 1). The kind of item depends on
    ''' the far port's CbwMode.
    ''' </summary>
    Private Sub HairpinCBW_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles HairpinCBW.Popup
        Dim pMenu As MenuItem

        Try


            Dim pcm As ContextMenu
            pMenu = DirectCast(sender, MenuItem)
            pcm = pMenu.GetContextMenu
            Dim pTsi As valrevexSlotsOC48 = DirectCast(pcm.SourceControl, valrevexSlotsOC48)
            Me.HairpinCBW.MenuItems.Clear()

            For CbwPort As Integer = 0 To 5
                Select Case PortSlotColumns(CbwPort + 1).CbwMode
                    Case CbwModes.None, CbwModes.OC3, CbwModes.SplitOC12_4xOC3
                        ' Ports in None, OC3 or SplitOC12_4xOC3 mode get a plain item that the
                        ' second Select below always disables.
                        Me.HairpinCBW.MenuItems.Add(New MenuItem(PortSlotColumn.GetCbwLetter(CbwPort + 1, True)))

                    Case CbwModes.OC12, CbwModes.OC18, CbwModes.OC24, _
                        CbwModes.OC36, CbwModes.OC48
                        ' Structured ports open CBW_Port_Popup, which lists their individual
                        ' slots; CBW_Port_Popup recovers the port from this item's position.
                        Me.HairpinCBW.MenuItems.Add(Me.CBW_Port.CloneMenu())
                        Me.HairpinCBW.MenuItems(CbwPort).Text = PortSlotColumn.GetCbwLetter(CbwPort + 1, True)

                    Case CbwModes.OC12c, CbwModes.OC3c
                        ' A concatenated port is hairpinned as a whole by CBW_Port_Click, using
                        ' far slot 0.
                        Me.HairpinCBW.MenuItems.Add(New MenuItem(PortSlotColumn.GetCbwLetter(CbwPort + 1, True) & " (SPE)", _
                            AddressOf CBW_Port_Click))


                        Dim pSlot As C_Slot = PortSlotColumns(CbwPort + 1).Slot(0)

                        ' Compares far slot 0 with this column's slot 0, not with the clicked
                        ' slot.
                        Me.HairpinCBW.MenuItems(CbwPort).Enabled = (Not pSlot.Assigned) And pSlot.SlotType = pTsi.Slot(0).SlotType

                End Select

                ' Items still enabled get two more checks: the clicked port itself is disabled,
                ' and HasMatchingSlots then decides the rest, replacing the slot-0 result above.
                If Me.HairpinCBW.MenuItems(CbwPort).Enabled Then

                    ' valrevexPortIndex is 1-based for slot columns, hence the minus one to
                    ' compare with the 0-based position.
                    If CbwPort = pTsi.valrevexPortIndex - 1 Then
                        Me.HairpinCBW.MenuItems(CbwPort).Enabled = False
                        Continue For
                    End If

                    Select Case PortSlotColumns(CbwPort + 1).CbwMode
                        Case CbwModes.None, CbwModes.OC3, CbwModes.SplitOC12_4xOC3
                            Me.HairpinCBW.MenuItems(CbwPort).Enabled = False
                            Continue For
                    End Select

                    Me.HairpinCBW.MenuItems(CbwPort).Enabled = HasMatchingSlots(CbwPort + 1, pTsi.Slot(pTsi.ClickedRow - 1).SlotType)

                End If

            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".HairpinCBW_Popup")
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when the far column has, within slots 0 to 11, a slot whose type equals
    ''' slotType. Concatenated groups are tested once at their first slot and then skipped, because
    ''' changing the For counter inside the loop moves the scan on. Example: searching for bulkSPE
    ''' with an OC3C group at slot 0 sets the index to 2, the loop adds 1, and the scan resumes at
    ''' slot 3.
    ''' </summary>
    Private Function HasMatchingSlots(ByVal portIndex As Integer, ByVal slotType As SlotTypes) As Boolean
        Try
            Dim testSlot As C_Slot

            For slotIndex As Integer = 0 To PortSlotColumns(portIndex).NumberOfRows - 1
                testSlot = PortSlotColumns(portIndex).Slot(slotIndex)

                Select Case testSlot.SlotType
                    Case SlotTypes.OC12C
                        If slotIndex >= 0 AndAlso slotIndex < 12 Then
                            If testSlot.SlotType = slotType Then
                                Return True
                            Else
                                ' Adding 11, plus the loop's own step, moves past the rest of a
                                ' 12-slot group to slot 12, which the < 12 test then excludes.
                                slotIndex += 11
                            End If
                        End If
                    Case SlotTypes.OC3C
                        If slotIndex >= 0 AndAlso slotIndex < 12 Then
                            If testSlot.SlotType = slotType Then
                                Return True
                            Else
                                slotIndex += 2
                            End If
                        End If
                    ' UnassignedSts1 slots have no Case here, so they never count as a match.
                    Case SlotTypes.bulkSPE
                        If slotIndex >= 0 AndAlso slotIndex < 12 AndAlso testSlot.SlotType = slotType Then
                            Return True
                        End If
                End Select
            Next

        Catch ex As Exception
            ' A failure is reported and treated as no match, so the menu item ends up disabled.
            RaiseEvent PassError(ex, Me.Name & ".HasMatchingSlots")
            Return False
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Fills one far port's slot list under Hairpin, rebuilt each time. CBW is the port item's
    ''' position plus one, the slot column index; each listed far slot is enabled only if it is
    ''' unassigned and has the same type as the clicked slot.
    ''' </summary>
    Private Sub CBW_Port_Popup(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim pMenu As MenuItem
        Dim pCM As ContextMenu
        Dim pTsi As valrevexSlotsOC48
        Dim Slot, CBW As Integer
        Dim pMenuItemSlot As MenuItem
        Dim strSlot As String
        Dim pSlot As C_Slot
        Dim index As Integer

        Try

            pMenu = DirectCast(sender, MenuItem)
            pCM = pMenu.GetContextMenu
            pTsi = DirectCast(pCM.SourceControl(), valrevexSlotsOC48)
            '    'windows - Array goes from 0 to 11 rows.  They want it to go from 1 to 12
            Slot = pTsi.ClickedRow - 1
            CBW = pMenu.Index + 1

            pMenu.MenuItems.Clear()

            pMenuItemSlot = Nothing
            strSlot = ""


            ' Only far slots 0 to 11 produce items; higher ones are skipped inside each Case.
            For index = 0 To Me.PortSlotColumns(CBW).NumberOfRows - 1

                pSlot = PortSlotColumns(CBW).Slot(index)

                Select Case pSlot.SlotType
                    Case SlotTypes.OC12C
                        If index < 0 OrElse index >= 12 Then
                            Continue For
                        End If

                        ' An STS-12c group shows as one entry, "Slots 1-12" when it starts at slot
                        ' 0.
                        strSlot = "Slots " & (index + 1) & "-" & (index + 12) & " (" & _
                            pSlot.SlotTypeToString(pSlot.SlotType) & ")"
                        ' The far start slot is fixed in the handler's code, because these items
                        ' carry no data of their own.
                        pMenuItemSlot = New MenuItem(strSlot, AddressOf CBW_Slot12c1_Click)
                        pMenu.MenuItems.Add(pMenuItemSlot)
                        pMenuItemSlot.Enabled = Not pSlot.Assigned AndAlso _
                                pSlot.SlotType = pTsi.Slot(Slot).SlotType

                        ' Plus the loop step, skips the other 11 slots of the group.
                        index += 11

                    Case SlotTypes.OC3C
                        If index < 0 OrElse index >= 12 Then
                            Continue For
                        End If

                        strSlot = "Slots " & (index + 1) & "-" & (index + 3) & " (" & _
                            pSlot.SlotTypeToString(pSlot.SlotType) & ")"

                        ' Each STS-3c start (0, 3, 6 or 9) has its own handler, which passes that
                        ' far slot to AssignSTS3cSlot.
                        Select Case index
                            Case 0
                                pMenuItemSlot = New MenuItem(strSlot, AddressOf CBW_Slot3c0_Click)
                            Case 3
                                pMenuItemSlot = New MenuItem(strSlot, AddressOf CBW_Slot3c3_Click)
                            Case 6
                                pMenuItemSlot = New MenuItem(strSlot, AddressOf CBW_Slot3c6_Click)
                            Case 9
                                pMenuItemSlot = New MenuItem(strSlot, AddressOf CBW_Slot3c9_Click)
                        End Select

                        pMenu.MenuItems.Add(pMenuItemSlot)
                        pMenuItemSlot.Enabled = (Not pSlot.Assigned) AndAlso _
                            pSlot.SlotType = pTsi.Slot(Slot).SlotType

                        ' Plus the loop step, skips the other two slots of the STS-3c.
                        index += 2

                    Case SlotTypes.bulkSPE
                        If index < 0 OrElse index >= 12 Then
                            Continue For
                        End If

                        strSlot = "Slot #" & (index + 1)

                        If Me.PortSlotColumns(CBW).CbwMode = CbwModes.OC12c _
                            OrElse PortSlotColumns(CBW).CbwMode = CbwModes.OC3c Then
                            strSlot &= " (SPE)"
                        End If

                        ' One handler per far slot 0 to 11, each passing its number to
                        ' AssignSTS1Slot as feSlot.
                        Select Case index
                            Case 0
                                pMenuItemSlot = New MenuItem(strSlot, AddressOf CBW_Slot1_Click)
                            Case 1
                                pMenuItemSlot = New MenuItem(strSlot, AddressOf CBW_Slot2_Click)
                            Case 2
                                pMenuItemSlot = New MenuItem(strSlot, AddressOf CBW_Slot3_Click)
                            Case 3
                                pMenuItemSlot = New MenuItem(strSlot, AddressOf CBW_Slot4_Click)
                            Case 4
                                pMenuItemSlot = New MenuItem(strSlot, AddressOf CBW_Slot5_Click)
                            Case 5
                                pMenuItemSlot = New MenuItem(strSlot, AddressOf CBW_Slot6_Click)
                            Case 6
                                pMenuItemSlot = New MenuItem(strSlot, AddressOf CBW_Slot7_Click)
                            Case 7
                                pMenuItemSlot = New MenuItem(strSlot, AddressOf CBW_Slot8_Click)
                            Case 8
                                pMenuItemSlot = New MenuItem(strSlot, AddressOf CBW_Slot9_Click)
                            Case 9
                                pMenuItemSlot = New MenuItem(strSlot, AddressOf CBW_Slot10_Click)
                            Case 10
                                pMenuItemSlot = New MenuItem(strSlot, AddressOf CBW_Slot11_Click)
                            Case 11
                                pMenuItemSlot = New MenuItem(strSlot, AddressOf CBW_Slot12_Click)
                        End Select
                        pMenu.MenuItems.Add(pMenuItemSlot)
                        pMenuItemSlot.Enabled = (Not pSlot.Assigned) AndAlso _
                                        pSlot.SlotType = pTsi.Slot(Slot).SlotType

                    ' VT-structured far slots are listed for information but can never be
                    ' selected.
                    Case SlotTypes.UnassignedSts1
                        strSlot = "Slot #" & (index + 1) & " (" & pSlot.SlotTypeToString(pSlot.SlotType) & ")"

                        pMenuItemSlot = New MenuItem(strSlot)
                        pMenu.MenuItems.Add(pMenuItemSlot)
                        pMenuItemSlot.Enabled = False
                End Select

            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".CBW_Port_Popup")
        End Try
    End Sub


#End Region

#Region "Popup Menu event handlers"
    '******************************************************
    'Purpose: Clear Table menu
    'Take in: Void
    'Return: Void
    'Calls: Port colum's UnassignVt
    '******************************************************
    Private Sub ClearTable_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearTable.Click
        ' Clears all 28 VTs on all seven columns, clearing each VT's hairpin partner first so that
        ' no far VT still points at a cleared one.
        Dim PortIndex, VtIndex As Integer

        Try

            For PortIndex = 0 To 6
                For VtIndex = 0 To 27
                    ' The partner is read from the VT before UnassignVt runs on it.
                    ClearHairpinnedVt(Me.PortVTColumns(PortIndex).VT(VtIndex))
                    Me.PortVTColumns(PortIndex).UnassignVt(VtIndex)
                Next
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearTable_Click")
        End Try
    End Sub

    '******************************************************
    'Purpose: Clear entire port menu
    'Take in: Void
    'Return: Void
    'Calls: Port colum's UnassignVt, clear
    '******************************************************
    Private Sub ClearPort_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearPort.Click
        ' Clears all 28 VTs of the right-clicked column, together with each one's hairpin partner
        ' on other columns.
        Dim pMenu As MenuItem
        Dim pCM As ContextMenu
        Dim pTsi As valrevexVtPortOC48
        Dim VT As Integer

        Try

            pMenu = DirectCast(sender, MenuItem)
            pCM = pMenu.GetContextMenu
            pTsi = DirectCast(pCM.SourceControl(), valrevexVtPortOC48)

            For VT = 0 To 27
                ClearHairpinnedVt(pTsi.VT(VT))
                pTsi.UnassignVt(VT)
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearPort_Click")
        End Try
    End Sub
    '******************************************************
    'Purpose: Clear Vt menu
    'Take in: Void
    'Return: Void
    'Calls: Port colum's UnassignVt, Restore
    '******************************************************
    Private Sub ClearVt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearVt.Click
        Dim pMenuItem As MenuItem
        Dim pCM As ContextMenu
        Dim pTsi As valrevexVtPortOC48
        Dim Vt As Integer

        Try


            pMenuItem = DirectCast(sender, MenuItem)
            pCM = pMenuItem.GetContextMenu
            pTsi = DirectCast(pCM.SourceControl(), valrevexVtPortOC48)
            'windows - Array goes from 0 to 11 rows.  They want it to go from 1 to 12
            Vt = pTsi.ClickedRow - 1

            'clear other hairpinned ports
            ClearHairpinnedVt(pTsi.VT(Vt))

            pTsi.UnassignVt(Vt)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearVt_Click")
        End Try
    End Sub

    ''' <summary>
    ''' When pVt is hairpinned, its Port and Vt fields name the far end; that far VT is unassigned
    ''' only if it is still marked hairpinned, and negative indices are skipped. pVt itself is left
    ''' alone; callers unassign or reassign it afterwards.
    ''' </summary>
    Private Sub ClearHairpinnedVt(ByVal pVt As C_Vt)
        Try

            Dim pPortIndex As Integer
            Dim pVtIndex As Integer

            If pVt.Hairpinned Then
                pPortIndex = pVt.Port
                pVtIndex = pVt.Vt

                ' A negative Port or Vt means there is no far end to clear; Port 0 (PortX) is
                ' accepted here.
                If pPortIndex >= 0 AndAlso pVtIndex >= 0 Then
                    If Me.PortVTColumns(pPortIndex).VT(pVtIndex).Hairpinned Then
                        Me.PortVTColumns(pPortIndex).UnassignVt(pVtIndex)
                    End If
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearHairpinnedVt")
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Connects the clicked VT to the STS-1 and VT chosen in the three-level menu. The sender is
    ''' the VT item, its parent the STS-1 and that item's parent the STS-3. Example: STS-3 #2 (index
    ''' 1), STS-1 #3 (index 2), VT item 5 (index 4) gives AssignVt(Vt, False, (2 &lt;&lt; 2) + 1 =
    ''' 9, 4).
    ''' </summary>
    Private Sub ConnectVT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            Dim pMenu As MenuItem
            Dim pMenuSts As MenuItem
            Dim pMenuStsVT As MenuItem
            Dim pCM As ContextMenu
            Dim pTsi As valrevexVtPortOC48
            Dim Port, Vt As Integer

            pMenuStsVT = DirectCast(sender, MenuItem)
            pMenuSts = DirectCast(pMenuStsVT.Parent, MenuItem)
            pMenu = DirectCast(pMenuSts.Parent, MenuItem)
            pCM = pMenu.GetContextMenu
            pTsi = DirectCast(pCM.SourceControl(), valrevexVtPortOC48)
            Vt = pTsi.ClickedRow - 1

            ' A connect replaces a hairpin, so the old far end is released first.
            ClearHairpinnedVt(pTsi.VT(Vt))

            pTsi.AssignVt(Vt, False, (pMenuSts.Index << 2) + pMenu.Index, pMenuStsVT.Index)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ConnectVT_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Connects all 28 VTs of the clicked column to one STS-1, VT n to VT n. The sender is the
    ''' STS-1 item and its parent the STS-3, giving the same (STS-1 &lt;&lt; 2) + STS-3 number as
    ''' ConnectVT_Click.
    ''' </summary>
    Private Sub ConnectPort_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            Dim pMenuSts As MenuItem
            Dim pMenu As MenuItem
            Dim pCM As ContextMenu
            Dim pTsi As valrevexVtPortOC48
            Dim Vt As Integer

            pMenuSts = DirectCast(sender, MenuItem)
            pMenu = DirectCast(pMenuSts.Parent, MenuItem)
            pCM = pMenu.GetContextMenu
            pTsi = DirectCast(pCM.SourceControl(), valrevexVtPortOC48)
            For Vt = 0 To 27
                ClearHairpinnedVt(pTsi.VT(Vt))
                pTsi.AssignVt(Vt, False, (pMenuSts.Index << 2) + pMenu.Index, Vt)
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ConnectPort_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Hairpins the clicked VT to one VT on another column, writing both ends. The far column is
    ''' the port item's position (0 to 6, matching PortVTColumns) and the far VT is the clicked VT
    ''' item's position.
    ''' </summary>
    Private Sub HpVt_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim pMenu As MenuItem
        Dim pMenuCBW As MenuItem
        Dim pCM As ContextMenu

        Dim pTsi As valrevexVtPortOC48
        Dim Vt As Integer
        Dim MenuIndex As Integer
        Dim CBW As Integer

        Try

            pMenu = DirectCast(sender, MenuItem)
            pMenuCBW = DirectCast(pMenu.Parent, MenuItem)
            pCM = pMenuCBW.GetContextMenu
            pTsi = DirectCast(pCM.SourceControl(), valrevexVtPortOC48)
            Vt = pTsi.ClickedRow - 1

            ' Releases whatever the near VT was hairpinned to before it is pointed at the new far
            ' VT.
            Me.ClearHairpinnedVt(pTsi.VT(Vt))

            MenuIndex = pMenuCBW.Index
            CBW = pMenu.Index

            ' The far end records the near column's port index and VT, and the near end records
            ' the far ones, so either end can later find and clear its partner.
            Me.PortVTColumns(MenuIndex).AssignVt(CBW, True, pTsi.valrevexPortIndex, Vt)

            pTsi.AssignVt(Vt, True, MenuIndex, CBW)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".HpVt_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Hairpins every VT of the clicked column to the same-numbered VT on the chosen far column.
    ''' Example: from PortA (index 1) picking the item at position 2 assigns PortVTColumns(2) VT v
    ''' to (1, v) and PortA VT v to (2, v) for v = 0 to 27.
    ''' </summary>
    Private Sub HpPort_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Vt As Integer
        Dim pMenu As MenuItem
        Dim pCM As ContextMenu
        Dim pTsi As valrevexVtPortOC48
        Dim MenuIndex As Integer

        Try

            pMenu = DirectCast(sender, MenuItem)
            pCM = pMenu.GetContextMenu
            pTsi = DirectCast(pCM.SourceControl(), valrevexVtPortOC48)

            MenuIndex = pMenu.Index

            For Vt = 0 To 27
                ' Only the near VTs' old partners are released here; the far VTs are overwritten
                ' by AssignVt.
                ClearHairpinnedVt(pTsi.VT(Vt))
                Me.PortVTColumns(MenuIndex).AssignVt(Vt, True, pTsi.valrevexPortIndex, Vt)
                pTsi.AssignVt(Vt, True, MenuIndex, Vt)
            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".HpPort_Click")
        End Try
    End Sub

#Region "CBW Click Events"
    ''' <summary>
    ''' Makes the clicked slot the start of an STS-12c spanning it and the next 11 slots. If slot 0
    ''' was VT-structured, the VT column's flag is turned off and all its VTs are cleared first,
    ''' then the 12 slots are released and only the first one gets the OC12C type.
    ''' </summary>
    Private Sub PartOfSTS12c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartOfSTS12c.Click
        Try

            Dim pMenu As MenuItem
            Dim pCM As ContextMenu
            Dim pTsi As valrevexSlotsOC48
            Dim Slot, index As Integer

            pMenu = DirectCast(sender, MenuItem)
            pCM = pMenu.GetContextMenu
            pTsi = DirectCast(pCM.SourceControl(), valrevexSlotsOC48)
            Slot = pTsi.ClickedRow - 1

            ' Not applies after the Mod comparison, so any slot that is not 0, 12, 24 or 36
            ' returns without changes.
            If Not Slot Mod 12 = 0 Then Return


            'VT-structured STS-12c is not currently supported
            If Slot = 0 AndAlso Me.PortVTColumns(pTsi.valrevexPortIndex).VtOnSlot1Set Then
                ' Turning this flag off makes SetAvailablePorts stop offering this port for VT
                ' hairpins while it is in an OC12 to OC48 mode.
                Me.PortVTColumns(pTsi.valrevexPortIndex).VtOnSlot1Set = False

                For index = 0 To 27
                    Me.ClearHairpinnedVt(Me.PortVTColumns(pTsi.valrevexPortIndex).VT(index))
                    Me.PortVTColumns(pTsi.valrevexPortIndex).UnassignVt(index)
                Next
            End If

            ' Each slot's hairpin partner is released (keeping the partner's type), then the slot
            ' is unassigned with True; Slot + 11 must stay within the column's row count.
            For index = Slot To Slot + 11
                Me.ClearHairpinnedSlot(pTsi.Slot(index), False)
                pTsi.UnassignSlot(index, True)
            Next

            pTsi.AssignSlotType(Slot, SlotTypes.OC12C)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".PartOfSTS12c_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as PartOfSTS12c_Click for a 3-slot STS-3c starting at a multiple of 3, except
    ''' that here the slots are cleared before the VTs.
    ''' </summary>
    Private Sub PartOfSTS3c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartOfSTS3c.Click
        Try

            Dim pMenu As MenuItem
            Dim pCM As ContextMenu
            Dim pTsi As valrevexSlotsOC48
            Dim Slot, index As Integer

            pMenu = DirectCast(sender, MenuItem)
            pCM = pMenu.GetContextMenu
            pTsi = DirectCast(pCM.SourceControl(), valrevexSlotsOC48)
            Slot = pTsi.ClickedRow - 1

            ' Returns for any slot outside 0, 3, 6, 9, ...
            If Not Slot Mod 3 = 0 Then Return

            For index = Slot To Slot + 2
                Me.ClearHairpinnedSlot(pTsi.Slot(index), False)
                pTsi.UnassignSlot(index, True)
            Next

            'VT-structured STS-12c is not currently supported
            If Slot = 0 AndAlso Me.PortVTColumns(pTsi.valrevexPortIndex).VtOnSlot1Set Then
                Me.PortVTColumns(pTsi.valrevexPortIndex).VtOnSlot1Set = False

                For index = 0 To 27
                    Me.ClearHairpinnedVt(Me.PortVTColumns(pTsi.valrevexPortIndex).VT(index))
                    Me.PortVTColumns(pTsi.valrevexPortIndex).UnassignVt(index)
                Next
            End If

            pTsi.AssignSlotType(Slot, SlotTypes.OC3C)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".PartOfSTS3c_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Turns the clicked slot into a bulk STS-1 SPE: its hairpin partner is released, VT use on
    ''' slot 0 is cleared if it was on, and the slot is unassigned before the new type is set.
    ''' </summary>
    Private Sub STS1bulk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles STS1bulk.Click
        Try

            Dim pMenu As MenuItem
            Dim index As Integer
            Dim pCM As ContextMenu
            Dim pTsi As valrevexSlotsOC48
            Dim Slot As Integer

            pMenu = DirectCast(sender, MenuItem)
            pCM = pMenu.GetContextMenu
            pTsi = DirectCast(pCM.SourceControl(), valrevexSlotsOC48)
            Slot = pTsi.ClickedRow - 1

            ClearHairpinnedSlot(pTsi.Slot(Slot), False)


            'VT-structured STS-12c is not currently supported
            If Slot = 0 AndAlso Me.PortVTColumns(pTsi.valrevexPortIndex).VtOnSlot1Set Then
                Me.PortVTColumns(pTsi.valrevexPortIndex).VtOnSlot1Set = False

                For index = 0 To 27
                    Me.ClearHairpinnedVt(Me.PortVTColumns(pTsi.valrevexPortIndex).VT(index))
                    Me.PortVTColumns(pTsi.valrevexPortIndex).UnassignVt(index)
                Next
            End If

            pTsi.UnassignSlot(Slot, True)

            pTsi.AssignSlotType(Slot, SlotTypes.bulkSPE)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".STS1bulk_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Turns the clicked slot back into a VT-structured STS-1; the menu enables this only for slot
    ''' 0. The VT column's VtOnSlot1Set flag is set, then any edited slot and VT columns of this
    ''' port are restored together with the far ends of their hairpins, and finally the slot is
    ''' cleared and typed UnassignedSts1.
    ''' </summary>
    Private Sub STS1vt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles STS1vt.Click
        Try

            Dim pMenu As MenuItem
            Dim pCM As ContextMenu
            Dim pTsi As valrevexSlotsOC48
            Dim Slot, ThisSlot As Integer
            Dim SlotToClear As C_Slot
            Dim PortIndex, SlotIndex As Integer
            Dim vtIndex As Integer
            Dim vtToClear As C_Vt
            Dim vtPortIndex, vtVtIndex As Integer

            pMenu = DirectCast(sender, MenuItem)
            pCM = pMenu.GetContextMenu
            pTsi = DirectCast(pCM.SourceControl(), valrevexSlotsOC48)
            Slot = pTsi.ClickedRow - 1

            Me.PortVTColumns(pTsi.valrevexPortIndex).VtOnSlot1Set = True

            ' Restore is called only when the slot column reports IsEdited, so an unedited column
            ' is left as it is.
            If pTsi.valrevexPortIndex > 0 AndAlso PortSlotColumns(pTsi.valrevexPortIndex).IsEdited Then

                Me.PortSlotColumns(pTsi.valrevexPortIndex).Restore()
                ' After Restore, any slot that is hairpinned has its far slot restored too, so
                ' both ends of a hairpin are back in the same state.
                For ThisSlot = 0 To Me.PortSlotColumns(pTsi.valrevexPortIndex).NumberOfSlots - 1

                    SlotToClear = Me.PortSlotColumns(pTsi.valrevexPortIndex).Slot(ThisSlot)

                    If SlotToClear.Hairpinned Then

                        PortIndex = SlotToClear.Port
                        SlotIndex = SlotToClear.Slot

                        If PortIndex >= 0 AndAlso SlotIndex >= 0 Then
                            Me.PortSlotColumns(PortIndex).RestoreSlot(SlotIndex)
                        End If
                    End If
                Next
            End If

            ' The same restore pass for the port's VT column and the far ends of its hairpinned
            ' VTs.
            If Me.PortVTColumns(pTsi.valrevexPortIndex).IsEdited Then
                Me.PortVTColumns(pTsi.valrevexPortIndex).Restore()
                For vtIndex = 0 To Me.PortVTColumns(pTsi.valrevexPortIndex).NumberOfVts - 1

                    vtToClear = Me.PortVTColumns(pTsi.valrevexPortIndex).VT(vtIndex)

                    If vtToClear.Hairpinned Then

                        vtPortIndex = vtToClear.Port
                        vtVtIndex = vtToClear.Vt

                        If vtPortIndex >= 0 AndAlso vtVtIndex >= 0 Then
                            Me.PortVTColumns(vtPortIndex).RestoreVt(vtVtIndex)
                        End If
                    End If
                Next
            End If


            ' The clicked slot's partner is released last, after the restores, which could have
            ' put a hairpin back on it.
            Me.ClearHairpinnedSlot(pTsi.Slot(Slot), False)
            pTsi.UnassignSlot(Slot, True)
            pTsi.AssignSlotType(Slot, SlotTypes.UnassignedSts1)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".STS1vt_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Clears one slot and its hairpin partner, keeping both slots' structure types (False). Unlike
    ''' ClearHairpinnedSlot, the partner is cleared without checking its own Hairpinned flag.
    ''' </summary>
    Private Sub ClearCbwSlot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearCbwSlot.Click
        Try

            Dim pMenu As MenuItem
            Dim pCM As ContextMenu
            Dim pTsi As valrevexSlotsOC48
            Dim Slot As Integer
            Dim pSlot As C_Slot

            pMenu = DirectCast(sender, MenuItem)
            pCM = pMenu.GetContextMenu
            pTsi = DirectCast(pCM.SourceControl(), valrevexSlotsOC48)
            Slot = pTsi.ClickedRow - 1

            pSlot = pTsi.Slot(Slot)

            If pSlot.Hairpinned AndAlso _
                pSlot.Port >= 0 AndAlso _
                pSlot.Slot >= 0 Then

                Me.PortSlotColumns(pSlot.Port).UnassignSlot(pSlot.Slot, False)
            End If

            pTsi.UnassignSlot(Slot, False)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearCbwSlot_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Clears every row of the clicked slot column and the far ends of any hairpins, keeping all
    ''' slot types.
    ''' </summary>
    Private Sub ClearCbwPort_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearCbwPort.Click
        Dim pMenu As MenuItem
        Dim pCM As ContextMenu
        Dim pTsi As valrevexSlotsOC48

        Try
            pMenu = DirectCast(sender, MenuItem)
            pCM = pMenu.GetContextMenu
            pTsi = DirectCast(pCM.SourceControl(), valrevexSlotsOC48)

            For Slot As Integer = 0 To pTsi.NumberOfRows - 1
                ClearHairpinnedSlot(pTsi.Slot(Slot), False)
                pTsi.UnassignSlot(Slot, False)
            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearCbwPort_Click")
        End Try

    End Sub

    ''' <summary>
    ''' Releases the far end of a hairpinned slot. Port must be 1 or more, since slot columns start
    ''' at 1, and the far slot is unassigned only if it is still marked hairpinned; clearSlotType is
    ''' passed on to UnassignSlot, and every caller here passes False.
    ''' </summary>
    Private Sub ClearHairpinnedSlot(ByVal pSlot As C_Slot, ByVal clearSlotType As Boolean)
        Try

            Dim pPortIndex As Integer
            Dim pSlotIndex As Integer

            If pSlot.Hairpinned Then
                pPortIndex = pSlot.Port
                pSlotIndex = pSlot.Slot

                If pPortIndex > 0 AndAlso pSlotIndex >= 0 Then
                    If Me.PortSlotColumns(pPortIndex).Slot(pSlotIndex).Hairpinned Then
                        Me.PortSlotColumns(pPortIndex).UnassignSlot(pSlotIndex, clearSlotType)
                    End If
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearHairpinnedSlot")
        End Try
    End Sub

    ''' <summary>
    ''' Connects the clicked slot as an STS-12c to a whole group of four STS-3s; the group's
    ''' position times 4 becomes the stored Sts3, e.g. the third group gives 8, which
    ''' ConnectCbwSlot_Popup later matches to grey out that group.
    ''' </summary>
    Private Sub CbwS3_STS12_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            Dim pMenu As MenuItem
            Dim pCM As ContextMenu
            Dim pTsi As valrevexSlotsOC48
            Dim Slot As Integer

            pMenu = DirectCast(sender, MenuItem)
            pCM = pMenu.GetContextMenu
            pTsi = DirectCast(pCM.SourceControl(), valrevexSlotsOC48)
            Slot = pTsi.ClickedRow - 1

            ' Releases and unassigns all 12 slots of the group, then records the connection on the
            ' first slot only.
            For index As Integer = Slot To Slot + 11
                ClearHairpinnedSlot(pTsi.Slot(index), False)
                pTsi.UnassignSlot(index, True)
            Next

            pTsi.AssignSlot(Slot, False, pMenu.Index * 4, 0, SlotTypes.OC12C)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".CbwS3_STS12_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Connects the clicked slot as an STS-3c. The stored Sts3 is the entry's position plus its
    ''' group's position times 4, e.g. the fourth entry of group 1 gives 3 + 4 = 7.
    ''' </summary>
    Private Sub CBW_sts3a_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim pMenuS3, pMenu As MenuItem
        Dim pCM As ContextMenu
        Dim pTsi As valrevexSlotsOC48
        Dim Slot As Integer

        Try

            pMenuS3 = DirectCast(sender, MenuItem)
            pMenu = DirectCast(pMenuS3.Parent, MenuItem)
            pCM = pMenu.GetContextMenu
            pTsi = DirectCast(pCM.SourceControl(), valrevexSlotsOC48)
            Slot = pTsi.ClickedRow - 1

            For index As Integer = Slot To Slot + 2
                ClearHairpinnedSlot(pTsi.Slot(index), False)
                pTsi.UnassignSlot(index, True)
            Next

            pTsi.AssignSlot(Slot, False, pMenuS3.Index + pMenu.Index * 4, 0, SlotTypes.OC3C)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".CBW_sts3a_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Connects the clicked bulk slot to one STS-1: Sts3 is the STS-3 entry plus group times 4 and
    ''' Sts1 is the STS-1's position. Only the old hairpin partner is released; the slot is not
    ''' unassigned first.
    ''' </summary>
    Private Sub CBW_sts1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            Dim pMenuSTS1 As MenuItem
            Dim pMenuS3, pMenu As MenuItem
            Dim pCM As ContextMenu
            Dim pTsi As valrevexSlotsOC48
            Dim Slot As Integer

            pMenuSTS1 = DirectCast(sender, MenuItem)
            pMenuS3 = DirectCast(pMenuSTS1.Parent, MenuItem)
            pMenu = DirectCast(pMenuS3.Parent, MenuItem)
            pCM = pMenu.GetContextMenu
            pTsi = DirectCast(pCM.SourceControl(), valrevexSlotsOC48)
            Slot = pTsi.ClickedRow - 1

            Me.ClearHairpinnedSlot(pTsi.Slot(Slot), False)
            pTsi.AssignSlot(Slot, False, pMenuS3.Index + pMenu.Index * 4, pMenuSTS1.Index, SlotTypes.bulkSPE)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".CBW_sts1_Click")
        End Try
    End Sub

#End Region

#Region "CBW Port Click Events"
    ''' <summary>
    ''' Hairpins the clicked slot to slot 0 of a port in OC12c or OC3c mode, whose item sits
    ''' directly under HairpinCBW. Both ends are recorded as bulkSPE, pointing at each other.
    ''' </summary>
    Private Sub CBW_Port_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim pMenu As MenuItem
        Dim pCM As ContextMenu
        Dim pTsi As valrevexSlotsOC48
        Dim CbwIndex, slotIndex As Integer

        Try

            pMenu = DirectCast(sender, MenuItem)
            pCM = pMenu.GetContextMenu
            pTsi = DirectCast(pCM.SourceControl(), valrevexSlotsOC48)
            CbwIndex = pMenu.Index + 1
            slotIndex = pTsi.ClickedRow - 1

            ClearHairpinnedSlot(pTsi.Slot(slotIndex), False)

            'can only be hairpinned to a non-STS-1 SPE
            ClearHairpinnedSlot(Me.PortSlotColumns(CbwIndex).Slot(0), False)
            Me.PortSlotColumns(CbwIndex).AssignSlot(0, True, pTsi.valrevexPortIndex, slotIndex, SlotTypes.bulkSPE)
            pTsi.AssignSlot(slotIndex, True, CbwIndex, 0, SlotTypes.bulkSPE)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".CBW_Port_Click")
        End Try

    End Sub
    ''' <summary>
    ''' Hairpins the clicked STS-12c group to far slots 0 to 11. The 12 near slots only have their
    ''' old partners released, while the 12 far slots are also unassigned; then far slot 0 and the
    ''' near start slot are linked as OC12C.
    ''' </summary>
    Private Sub CBW_Slot12c1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim pMenu, pMenuCBW As MenuItem
        Dim pCM As ContextMenu
        Dim pTsi As valrevexSlotsOC48
        Dim CbwIndex, i, DummyCbwSlot, slotIndex, slotIndex12c1 As Integer

        Try

            pMenu = DirectCast(sender, MenuItem)
            pMenuCBW = DirectCast(pMenu.Parent, MenuItem)
            pCM = pMenuCBW.GetContextMenu
            pTsi = DirectCast(pCM.SourceControl(), valrevexSlotsOC48)
            CbwIndex = pMenuCBW.Index + 1
            slotIndex = pTsi.ClickedRow - 1

            DummyCbwSlot = 0
            i = 0

            For slotIndex12c1 = slotIndex To slotIndex + 11
                ClearHairpinnedSlot(pTsi.Slot(slotIndex12c1), False)
                ' i walks 0 to 11 on the far side while slotIndex12c1 walks the near group, so the
                ' two ranges stay in step.
                ClearHairpinnedSlot(Me.PortSlotColumns(CbwIndex).Slot(DummyCbwSlot + i), False)
                Me.PortSlotColumns(CbwIndex).UnassignSlot(DummyCbwSlot + i, True)
                i += 1
            Next

            Me.PortSlotColumns(CbwIndex).AssignSlot(0, True, pTsi.valrevexPortIndex, slotIndex, SlotTypes.OC12C)
            pTsi.AssignSlot(slotIndex, True, CbwIndex, 0, SlotTypes.OC12C)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".CBW_Slot12c1_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Shared body of the four STS-3c hairpin handlers. feSlot is the far group's first slot (0, 3,
    ''' 6 or 9). Example: feSlot 6 from clicked row 4 (slotIndex 3) releases the partners of near
    ''' slots 3 to 5, unassigns far slots 6 to 8, and links far slot 6 with near slot 3 as OC3C.
    ''' </summary>
    Private Sub AssignSTS3cSlot(ByVal sender As System.Object, ByVal feSlot As Integer)
        Dim pMenu, pMenuCBW As MenuItem
        Dim pCM As ContextMenu
        Dim pTsi As valrevexSlotsOC48
        Dim CbwIndex, slotIndex, DummyCbwSlot, i As Integer

        Try


            pMenu = DirectCast(sender, MenuItem)
            pMenuCBW = DirectCast(pMenu.Parent, MenuItem)
            pCM = pMenuCBW.GetContextMenu
            pTsi = DirectCast(pCM.SourceControl(), valrevexSlotsOC48)
            CbwIndex = pMenuCBW.Index + 1
            slotIndex = pTsi.ClickedRow - 1

            DummyCbwSlot = 0

            ' DummyCbwSlot steps 0 to 2 alongside i, so the far offset feSlot + DummyCbwSlot
            ' tracks the near slot.
            For i = slotIndex To slotIndex + 2
                ClearHairpinnedSlot(pTsi.Slot(i), False)
                ClearHairpinnedSlot(Me.PortSlotColumns(CbwIndex).Slot(feSlot + DummyCbwSlot), False)
                Me.PortSlotColumns(CbwIndex).UnassignSlot(feSlot + DummyCbwSlot, True)
                DummyCbwSlot += 1
            Next

            Me.PortSlotColumns(CbwIndex).AssignSlot( _
                    feSlot, _
                    True, _
                    pTsi.valrevexPortIndex, _
                    slotIndex, _
                    SlotTypes.OC3C)

            pTsi.AssignSlot( _
                    slotIndex, _
                    True, _
                    CbwIndex, _
                    feSlot, _
                    SlotTypes.OC3C)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".AssignSTS3cSlot")
        End Try
    End Sub

    ''' <summary>
    ''' Each STS-3c item needs its own handler because the far start slot is not stored on the item;
    ''' AssignSTS3cSlot reports its own errors, so anything reaching this Catch is dropped.
    ''' </summary>
    Private Sub CBW_Slot3c0_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            AssignSTS3cSlot(sender, 0)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub CBW_Slot3c3_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            AssignSTS3cSlot(sender, 3)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CBW_Slot3c6_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            AssignSTS3cSlot(sender, 6)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub CBW_Slot3c9_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            AssignSTS3cSlot(sender, 9)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shared body of the twelve bulk-slot hairpin handlers: releases both old partners, unassigns
    ''' far slot feSlot, and records the near and far slots as bulkSPE pointing at each other.
    ''' </summary>
    Private Sub AssignSTS1Slot(ByVal sender As Object, ByVal feSlot As Integer)
        Try

            Dim pMenu, pMenuCBW As MenuItem
            Dim pCM As ContextMenu
            Dim pTsi As valrevexSlotsOC48
            Dim CbwIndex, slotIndex As Integer

            pMenu = DirectCast(sender, MenuItem)
            pMenuCBW = DirectCast(pMenu.Parent, MenuItem)
            pCM = pMenuCBW.GetContextMenu
            pTsi = DirectCast(pCM.SourceControl(), valrevexSlotsOC48)
            CbwIndex = pMenuCBW.Index + 1
            slotIndex = pTsi.ClickedRow - 1

            ClearHairpinnedSlot(pTsi.Slot(slotIndex), False)
            ClearHairpinnedSlot(Me.PortSlotColumns(CbwIndex).Slot(feSlot), False)

            ' Only the far slot is unassigned first; the near slot is overwritten by AssignSlot.
            Me.PortSlotColumns(CbwIndex).UnassignSlot(feSlot, True)

            Me.PortSlotColumns(CbwIndex).AssignSlot( _
                    feSlot, _
                    True, _
                    pTsi.valrevexPortIndex, _
                    slotIndex, _
                    SlotTypes.bulkSPE)

            pTsi.AssignSlot( _
                    slotIndex, _
                    True, _
                    CbwIndex, _
                    feSlot, _
                    SlotTypes.bulkSPE)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".AssignSTS1Slot")
        End Try
    End Sub

    ''' <summary>
    ''' Far slot 0; the handlers for slots 2 to 12 pass feSlot 1 to 11 in the same way.
    ''' </summary>
    Private Sub CBW_Slot1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            AssignSTS1Slot(sender, 0)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CBW_Slot2_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            AssignSTS1Slot(sender, 1)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CBW_Slot3_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            AssignSTS1Slot(sender, 2)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CBW_Slot4_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            AssignSTS1Slot(sender, 3)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CBW_Slot5_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            AssignSTS1Slot(sender, 4)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CBW_Slot6_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            AssignSTS1Slot(sender, 5)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CBW_Slot7_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            AssignSTS1Slot(sender, 6)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CBW_Slot8_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            AssignSTS1Slot(sender, 7)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CBW_Slot9_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            AssignSTS1Slot(sender, 8)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CBW_Slot10_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            AssignSTS1Slot(sender, 9)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CBW_Slot11_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            AssignSTS1Slot(sender, 10)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CBW_Slot12_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            AssignSTS1Slot(sender, 11)
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "CBW events"
    ''' <summary>
    ''' Handles a CBW port's VT mode change for one VT: clear unassigns it, otherwise RestoreVt puts
    ''' it back. Port must be 0 to 6 and vt 0 to 27, and a VT whose HasBeenPasted flag is set is
    ''' left untouched either way.
    ''' </summary>
    Private Sub VtPortModeChanged(ByVal port As Integer, ByVal vt As Integer, ByVal clear As Boolean)
        Try

            If (port >= 0 And port < 7) _
                    AndAlso (vt >= 0 And vt < 28) AndAlso Not Me.PortVTColumns(port).VT(vt).HasBeenPasted Then

                If clear Then
                    Me.PortVTColumns(port).UnassignVt(vt)
                Else
                    Me.PortVTColumns(port).RestoreVt(vt)
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".VtPortModeChanged")
        End Try
    End Sub

    ''' <summary>
    ''' After a CBW port restores a slot, restores on every other slot column each slot using the
    ''' same STS-3 and STS-1, so the other ends of those connections match.
    ''' </summary>
    Private Sub CbwSlotRestored(ByVal portOrig As Integer, ByVal sts3Index As Integer, ByVal sts1 As Integer, ByVal clear As Boolean)
        Try

            'restore all hairpinned slots
            'clear is ignoere for now
            Dim TsiIndex, index As Integer
            For TsiIndex = 1 To Me.PortSlotColumns.GetUpperBound(0)
                If TsiIndex <> portOrig Then 'dont restore orig port, it was already restored below

                    For index = 0 To Me.PortSlotColumns(TsiIndex).NumberOfSlots - 1

                        ' Matching is on the Sts3 and Sts1 pair alone, so every slot on other
                        ' ports that carries it is restored, whatever its type.
                        If Me.PortSlotColumns(TsiIndex).Slot(index).Sts3 = sts3Index AndAlso Me.PortSlotColumns(TsiIndex).Slot(index).Sts1 = sts1 Then

                            Me.PortSlotColumns(TsiIndex).RestoreSlot(index)
                        End If
                    Next
                End If
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".CbwSlotRestored")
        End Try

    End Sub

    ''' <summary>
    ''' Handles a slot mode change from a CBW port: clear unassigns the slot and keeps its type,
    ''' otherwise the slot is restored. Ports 1 to 6 only; the slot number is not range-checked
    ''' here.
    ''' </summary>
    Private Sub CbwSlotModeChanged(ByVal port As Integer, ByVal slot As Integer, ByVal clear As Boolean)
        Try

            If port > 0 And port < 7 Then
                If clear Then
                    Me.PortSlotColumns(port).UnassignSlot(slot, False)
                Else
                    Me.PortSlotColumns(port).RestoreSlot(slot)
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".CbwSlotModeChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Shared edit handler for all VT and slot columns; only edits reported as True reach the host,
    ''' and a False report raises nothing.
    ''' </summary>
    Private Sub OnTSIEdited(ByVal IsEdited As Boolean)

        Try
            If IsEdited Then
                RaiseEvent CommittedChange(True)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".OnTSIEdited")
        End Try
    End Sub

#End Region

End Class
