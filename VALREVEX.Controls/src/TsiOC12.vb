' Edits the cross-connect table of seven VT port columns (PortX plus the VT parts of PortA to
' PortF) and six slot columns through right-click context menus. Each popup handler builds its
' menu on first use and then enables only the STS, VT or port entries that are still free, by
' asking the columns and the parent info. Each click handler finds the clicked column through the
' menu's SourceControl and its ClickedRow, releases any hairpin partner, and then assigns or
' unassigns. The constructor fills three index arrays that every handler shares: PortVTColumns
' uses indexes 0 to 6, and the slot and CBW arrays use 1 to 6. Failures are reported through
' PassError and are not thrown.
Imports VALREVEX.valrevexObjects
Imports VALREVEX.Defs

Public Class TsiOC12


#Region "Member Variables"

    ''' <summary>
    ''' GetSTSBulk is called on this in SetAvailableSts and SetAvailableStsSpe, so ParentInfo must
    ''' be set before any STS menu pops up.
    ''' </summary>
    Private m_ParentInfo As CParentInfo

    ''' <summary>
    ''' Index 0 is PortX itself and 1 to 6 are the PortVT parts of PortA to PortF. This lets an
    ''' index serve as the port number stored in a hairpinned VT and as the item position in the
    ''' hairpin menus.
    ''' </summary>
    Private PortVTColumns(6) As valrevexVtPort
    ''' <summary>
    ''' Element 0 stays Nothing because PortX has no slot column. For that reason, loops start at 1
    ''' and slot partner checks require a port above 0.
    ''' </summary>
    Private PortSlotColumns(6) As valrevexSlots

    ''' <summary>
    ''' Only elements 1 to 6 are filled, so loops over this array start at 1.
    ''' </summary>
    Private CbwPorts(6) As CBWPort

#End Region


#Region "Constructors / Destructors"

    ''' <summary>
    ''' Fills the index arrays once InitializeComponent has created the child controls, then wires
    ''' up the context menus and events. The CBW events and the twelve STS items of each slot menu
    ''' are connected here and not through Handles clauses.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        CbwPorts(1) = PortA
        CbwPorts(2) = PortB
        CbwPorts(3) = PortC
        CbwPorts(4) = PortD
        CbwPorts(5) = PortE
        CbwPorts(6) = PortF

        ' PortX sits at index 0 of the VT columns but has no entry in PortSlotColumns or CbwPorts.
        PortVTColumns(0) = PortX
        PortVTColumns(1) = PortA.PortVT
        PortVTColumns(2) = PortB.PortVT
        PortVTColumns(3) = PortC.PortVT
        PortVTColumns(4) = PortD.PortVT
        PortVTColumns(5) = PortE.PortVT
        PortVTColumns(6) = PortF.PortVT

        PortSlotColumns(1) = PortA.PortSlot
        PortSlotColumns(2) = PortB.PortSlot
        PortSlotColumns(3) = PortC.PortSlot
        PortSlotColumns(4) = PortD.PortSlot
        PortSlotColumns(5) = PortE.PortSlot
        PortSlotColumns(6) = PortF.PortSlot

        'Add any initialization after the InitializeComponent() call.

        PortX.ContextMenu = cmPort
        ' Index 0 is PortX, so this loop sets its menu again. All VT columns share cmPort, and
        ' cmPort.SourceControl tells the handlers which column was right-clicked.
        For Each vtPort As valrevexVtPort In PortVTColumns
            vtPort.ContextMenu = cmPort
        Next

        ' GetUpperBound(0) is 6, and starting at 1 skips the empty element 0.
        For i As Integer = 1 To CbwPorts.GetUpperBound(0)
            AddHandler CbwPorts(i).OnCbwSlotRestored, AddressOf CbwSlotRestored
            AddHandler CbwPorts(i).OnVtPortModeChanged, AddressOf VtPortModeChanged
        Next

        ' The twelve SPE STS items share one handler, which uses each item's Index (0 to 11) as
        ' the STS number.
        AddHandler SpeSts1_1.Click, AddressOf ConnectSpe_Click
        AddHandler SpeSts1_2.Click, AddressOf ConnectSpe_Click
        AddHandler SpeSts1_3.Click, AddressOf ConnectSpe_Click
        AddHandler SpeSts1_4.Click, AddressOf ConnectSpe_Click
        AddHandler SpeSts1_5.Click, AddressOf ConnectSpe_Click
        AddHandler SpeSts1_6.Click, AddressOf ConnectSpe_Click
        AddHandler SpeSts1_7.Click, AddressOf ConnectSpe_Click
        AddHandler SpeSts1_8.Click, AddressOf ConnectSpe_Click
        AddHandler SpeSts1_9.Click, AddressOf ConnectSpe_Click
        AddHandler SpeSts1_10.Click, AddressOf ConnectSpe_Click
        AddHandler SpeSts1_11.Click, AddressOf ConnectSpe_Click
        AddHandler SpeSts1_12.Click, AddressOf ConnectSpe_Click

        ' The slot menu's twelve STS items also share one handler, which reads the STS from the
        ' item's Index.
        AddHandler CbwSlotSts_1.Click, AddressOf ConnectCbwSlot_Click
        AddHandler CbwSlotSts_2.Click, AddressOf ConnectCbwSlot_Click
        AddHandler CbwSlotSts_3.Click, AddressOf ConnectCbwSlot_Click
        AddHandler CbwSlotSts_4.Click, AddressOf ConnectCbwSlot_Click
        AddHandler CbwSlotSts_5.Click, AddressOf ConnectCbwSlot_Click
        AddHandler CbwSlotSts_6.Click, AddressOf ConnectCbwSlot_Click
        AddHandler CbwSlotSts_7.Click, AddressOf ConnectCbwSlot_Click
        AddHandler CbwSlotSts_8.Click, AddressOf ConnectCbwSlot_Click
        AddHandler CbwSlotSts_9.Click, AddressOf ConnectCbwSlot_Click
        AddHandler CbwSlotSts_10.Click, AddressOf ConnectCbwSlot_Click
        AddHandler CbwSlotSts_11.Click, AddressOf ConnectCbwSlot_Click
        AddHandler CbwSlotSts_12.Click, AddressOf ConnectCbwSlot_Click

    End Sub

#End Region

    ''' <summary>
    ''' Raised with the exception and a "&lt;control name&gt;.&lt;method&gt;" tag, so the host
    ''' decides how to report it.
    ''' </summary>
    Public Event PassError(ByVal ex As Exception, ByVal Comment As String)
#Region "Properties"

    ''' <summary>
    ''' Every column is given the same parent object. PortX is set on its own because it is not one
    ''' of the CBW port controls.
    ''' </summary>
    Public WriteOnly Property ParentInfo() As CParentInfo
        Set(ByVal value As CParentInfo)

            m_ParentInfo = value

            PortX.ParentInfo = m_ParentInfo
            PortA.ParentInfo = m_ParentInfo
            PortB.ParentInfo = m_ParentInfo
            PortC.ParentInfo = m_ParentInfo
            PortD.ParentInfo = m_ParentInfo
            PortE.ParentInfo = m_ParentInfo
            PortF.ParentInfo = m_ParentInfo

        End Set

    End Property

    '====================================================================================================
    Public Sub RefreshPortView()

        ' Exceptions here are reported through PassError; a failure stops the refresh of the
        ' remaining columns.
        Try
            For Each vtPort As valrevexVtPort In PortVTColumns
                vtPort.RefreshView()
            Next

            ' The slot refresh starts at 1 because element 0 is Nothing.
            For i As Integer = 1 To PortSlotColumns.GetUpperBound(0)
                PortSlotColumns(i).RefreshView()
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".RefreshPortView")
        End Try

    End Sub

    <System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Description("The subscription group index for VTPort datapoint"), _
    System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexVtPortGrpIndex() As Integer
        Get
            ' Column 0 is read as representative; it matches the others only while the value is
            ' set through this property.
            Return PortVTColumns(0).valrevexGrpIndex
        End Get
        Set(ByVal value As Integer)
            For Each vtport As valrevexVtPort In PortVTColumns
                vtport.valrevexGrpIndex = value
            Next
        End Set
    End Property

    <System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Description("The subscription group index for Slot datapoint"), _
    System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexSlotGrpIndex() As Integer
        Get
            ' Element 1 is read because element 0 of PortSlotColumns is Nothing.
            Return PortSlotColumns(1).valrevexGrpIndex
        End Get
        Set(ByVal value As Integer)
            For i As Integer = 1 To PortSlotColumns.GetUpperBound(0)
                PortSlotColumns(i).valrevexGrpIndex = value
            Next
        End Set
    End Property

    <System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.Description("The subscription group index for CbwModes datapoint")> _
    Public Property valrevexCbwModeGrpIndex() As Integer
        Get
            ' CbwPorts(1) is read because element 0 is empty.
            Return CbwPorts(1).CbwCombo.valrevexGrpIndex
        End Get
        Set(ByVal value As Integer)
            For i As Integer = 1 To CbwPorts.GetUpperBound(0)
                CbwPorts(i).CbwCombo.valrevexGrpIndex = value
            Next
        End Set
    End Property

    <System.ComponentModel.DefaultValue(valrevexVtPort.ConfigTabs.MainTab), _
    System.ComponentModel.Description("Identifies the location of the configuration image - Main or Backup"), _
           System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexConfigTab() As valrevexVtPort.ConfigTabs
        Get
            Return PortVTColumns(0).ConfigTab
        End Get
        Set(ByVal value As valrevexVtPort.ConfigTabs)
            ' The tab is applied to all seven VT columns, PortX included; slot columns are not
            ' touched.
            For row As Integer = 0 To PortVTColumns.GetUpperBound(0)
                PortVTColumns(row).ConfigTab = value
            Next
        End Set
    End Property

#End Region


    '====================================================================================================
    Private Sub cmPort_Popup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmPort.Popup
        Try
            Dim PortVt As valrevexVtPort = cmPort.SourceControl
            ' This is the raw ClickedRow, used only in captions. The click handlers subtract 1, so
            ' caption row 1 refers to VT(0).
            Dim Row As Integer = PortVt.ClickedRow
            ' GetCbwLetter is called twice, with True for the port-wide captions and with False
            ' for the per-VT captions.
            Dim cbwLetterOne As String = PortSlotColumn.GetCbwLetter(PortVt.valrevexPortIndex, True)
            Dim cbwletters As String = PortSlotColumn.GetCbwLetter(PortVt.valrevexPortIndex, False)
            ' Port-wide connect and hairpin are offered only when the clicked column is Connected.
            ' The per-VT items are always enabled here and are narrowed in their own submenu
            ' popups.
            Dim VTsNotConnected As Boolean = Not PortVt.State = DropPortState.Connected


            ClearVt.Text = "Clear " & cbwletters & "," & Row
            ClearVt.Enabled = True

            ConnectVT.Text = "Connect " & cbwletters & "," & Row & " to"
            ConnectVT.Enabled = True

            HpVt.Text = "Hairpin " & cbwletters & "," & Row & " to"
            HpVt.Enabled = True

            ClearPort.Text = "Clear " & cbwLetterOne
            ClearPort.Enabled = True

            ConnectPort.Text = "Connect " & cbwLetterOne & " to"
            ConnectPort.Enabled = Not (VTsNotConnected)

            HpPort.Text = "Hairpin " & cbwLetterOne & " to"
            HpPort.Enabled = Not (VTsNotConnected)


        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Popup")
        End Try
    End Sub

    Private Sub ConnectVT_Popup(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles ConnectVT.Popup
        Dim Mi As MenuItem
        Try
            ' A count of one or less means only the designer template exists, so the build runs on
            ' the first popup alone; later popups only refresh the enabled state.
            If Me.ConnectVT.MenuItems.Count <= 1 Then

                ' The click handler goes on the template's VT sub-items before any clones are
                ' made.
                For Each Mi In Me.ConnectVT.MenuItems(0).MenuItems
                    AddHandler Mi.Click, AddressOf ConnectVT_Click
                Next
                ' When i is 0 the template is renamed; when i is 1 to 11 a clone of vc1 is
                ' appended. This gives "STS-1 #1" to "STS-1 #12" at indexes 0 to 11, and
                ' ConnectVT_Click reads that index as the STS number.
                For i As Integer = 0 To 11
                    If i > 0 Then
                        Me.ConnectVT.MenuItems.Add(Me.vc1.CloneMenu)
                    End If
                    Me.ConnectVT.MenuItems(i).Text = "STS-1 #" & (i + 1)
                Next
            End If

            SetAvailableSts(ConnectVT)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ConnectVT_Popup")
        End Try

    End Sub

    Private Sub ConnectPort_Popup(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles ConnectPort.Popup
        Dim Mi As MenuItem
        Try
            ' Here the STS items are flat and clickable themselves, so each item's Index is the
            ' STS number passed to AssignVt.
            If Me.ConnectPort.MenuItems.Count <= 1 Then

                For Each Mi In Me.ConnectPort.MenuItems()
                    AddHandler Mi.Click, AddressOf ConnectPort_Click
                Next

                For i As Integer = 0 To 11
                    If i > 0 Then
                        Me.ConnectPort.MenuItems.Add(Me.Sts1.CloneMenu)
                    End If
                    Me.ConnectPort.MenuItems(i).Text = "STS-1 #" & (i + 1)
                Next
            End If

            SetAvailableSts(ConnectPort)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ConnectPort_Popup")
        End Try

    End Sub

    '====================================================================================================
    Private Sub SetAvailableSts(ByVal menu As System.Windows.Forms.MenuItem)
        ' Serves both ConnectVT, whose STS items have VT sub-items, and ConnectPort, whose STS
        ' items are flat. It tells them apart by IsParent and expects at least twelve items.
        Dim stsMenu As MenuItem

        For i As Integer = 0 To 11
            stsMenu = menu.MenuItems(i)
            ' An STS that the parent reports as bulk is never offered for VT connections.
            ' SetAvailableStsSpe applies the opposite test.
            stsMenu.Enabled = Not m_ParentInfo.GetSTSBulk(i)

            'SCR #238 & #228
            If stsMenu.Enabled Then
                Dim isVtMenuString As Boolean = stsMenu.IsParent
                ' Holds 28 flags, indexes 0 to 27, one per VT of STS i. VtsUsedForSts adds each
                ' column's use of STS i to them.
                Dim AllocatedVts(27) As Boolean ' not allocated
                For Each vtp As valrevexVtPort In PortVTColumns
                    If Not isVtMenuString Then
                        ' In the flat port menu, any column that already uses STS i disables the
                        ' whole entry.
                        If vtp.StsUsed(i) Then
                            stsMenu.Enabled = False
                            Exit For
                        End If
                    Else
                        Dim result As SetResult = vtp.VtsUsedForSts(i, AllocatedVts)
                        ' Completed ends the search. Every VT sub-item is disabled and
                        ' isVtMenuString is cleared so the per-VT pass below is skipped; the STS
                        ' item itself stays enabled.
                        If result = SetResult.Completed Then
                            ' none available
                            For Each VtMenu As MenuItem In stsMenu.MenuItems
                                VtMenu.Enabled = False
                            Next

                            isVtMenuString = False
                            Exit For

                        End If
                    End If
                Next

                ' Otherwise each of the 28 sub-items follows the combined flag. For example, if
                ' column A uses VT 3 and column C uses VT 7 of the sixth STS, sub-items 3 and 7
                ' under "STS-1 #6" are disabled.
                If isVtMenuString Then
                    'the stsMenu is a categorymenu item. Set the available vtMenu item

                    For indx As Integer = 0 To AllocatedVts.GetUpperBound(0)
                        stsMenu.MenuItems(indx).Enabled = Not AllocatedVts(indx)
                    Next

                End If

            End If

        Next


    End Sub

    '====================================================================================================
    Private Sub HpVT_Popup(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles HpVt.Popup
        Dim Mi As MenuItem
        Try
            ' The first build adds six clones of hp1 at indexes 1 to 6, captioned with port
            ' letters, while index 0 keeps its designer caption. As a result, an item's index
            ' equals the PortVTColumns index that HpVt_Click reads as the target column.
            If Me.HpVt.MenuItems.Count <= 1 Then

                For Each Mi In Me.HpVt.MenuItems(0).MenuItems
                    AddHandler Mi.Click, AddressOf HpVt_Click
                Next
                For i As Integer = 1 To 6
                    Me.HpVt.MenuItems.Add(Me.hp1.CloneMenu)
                    Me.HpVt.MenuItems(i).Text = PortSlotColumn.GetCbwLetter(i, True)
                Next
            End If

            ' True also greys out the VT rows that are already assigned on each target port.
            SetAvailablePorts(HpVt, True)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".HpVT_Popup")
        End Try

    End Sub

    Private Sub HpPort_Popup(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles HpPort.Popup
        Dim Mi As MenuItem
        Try
            ' The HpPort items are flat, so the handler goes on the items themselves, and the HpX
            ' clones take indexes 1 to 6 in the same port order.
            If Me.HpPort.MenuItems.Count <= 1 Then

                For Each Mi In Me.HpPort.MenuItems
                    AddHandler Mi.Click, AddressOf HpPort_Click
                Next
                For i As Integer = 1 To 6
                    Me.HpPort.MenuItems.Add(Me.HpX.CloneMenu)
                    Me.HpPort.MenuItems(i).Text = PortSlotColumn.GetCbwLetter(i, True)
                Next
            End If

            SetAvailablePorts(HpPort, False)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".HpPort_Popup")
        End Try
    End Sub


    '====================================================================================================
    Private Sub SetAvailablePorts(ByVal menu As System.Windows.Forms.MenuItem, _
                                  ByVal CheckVts As Boolean)
        ' Item i stands for PortVTColumns(i). The tests run in order: the clicked column itself,
        ' an unusable CBW mode, an STS3c to UnChannelized mode without VtOnSlot1Set, and finally
        ' the column state.
        Dim currentPort As valrevexVtPort = menu.GetContextMenu.SourceControl
        Dim i As Integer
        For i = 0 To PortVTColumns.GetUpperBound(0)
            ' A column cannot hairpin to itself.
            If currentPort.valrevexPortIndex = i Then
                menu.MenuItems(i).Enabled = False

            ElseIf PortVTColumns(i).CbwMode = CbwModes.Not_Set OrElse _
                       PortVTColumns(i).CbwMode = CbwModes.UnAssigned OrElse _
                       PortVTColumns(i).CbwMode = CbwModes.OneSts1 Then
                menu.MenuItems(i).Enabled = False

            ElseIf Not PortVTColumns(i).VtOnSlot1Set AndAlso _
            (PortVTColumns(i).CbwMode >= CbwModes.STS3c And _
            PortVTColumns(i).CbwMode <= CbwModes.UnChannelized) Then
                ' In modes from STS3c to UnChannelized (by enum order), a target is offered only
                ' when VtOnSlot1Set is on; AllowCbwVTSlot1_Click sets that flag.
                menu.MenuItems(i).Enabled = False

            ElseIf Not CheckVts Then
                ' A port-wide hairpin needs a target that is already Connected.
                menu.MenuItems(i).Enabled = (PortVTColumns(i).State = DropPortState.Connected)
            Else
                ' A per-VT hairpin accepts Connected or Available targets. Within an enabled
                ' target, sub-item r is enabled only while that target's VT(r) is unassigned.
                menu.MenuItems(i).Enabled = (PortVTColumns(i).State = DropPortState.Connected) Or _
                   (PortVTColumns(i).State = DropPortState.Available)

                If menu.MenuItems(i).Enabled Then
                    For row As Integer = 0 To menu.MenuItems(i).MenuItems.Count - 1
                        menu.MenuItems(i).MenuItems(row).Enabled = Not PortVTColumns(i).VT(row).Assigned
                    Next
                End If
            End If

        Next

    End Sub

    '====================================================================================================
    Private Sub cmSpeConfig_Popup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmSpeConfig.Popup
        Try
            ' The source control is a slot column. Passing False lets bulk and slot usage decide
            ' each STS item.
            Dim VtCol As valrevexSlots = cmSpeConfig.SourceControl
            Dim cbwLetterOne As String = PortSlotColumn.GetCbwLetter(VtCol.valrevexPortIndex, True)

            SetAvailableStsSpe(cmSpeConfig, False)

            ClearSpe.Text = "Clear " & cbwLetterOne
            ClearSpe.Enabled = True
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".cmSpeConfig_Popup")
        End Try
    End Sub

    Private Sub cmSlotConfig_Popup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmSlotConfig.Popup
        Try
            Dim vtCol As valrevexSlots = cmSlotConfig.SourceControl
            Dim Enabled As Boolean
            Dim cbwLetterOne As String = PortSlotColumn.GetCbwLetter(vtCol.valrevexPortIndex, True)

            Dim row As Integer = vtCol.ClickedRow - 1 ' off by 1 because row zero in SourceControl is VtOrSlot
            ' Every row after the first is enabled; the first row is enabled only when its slot
            ' type is Sts. Or evaluates both sides, so Slot(row) is read for every row.
            Enabled = row > 0 Or vtCol.Slot(row).SlotType = CSlot.SlotTypes.Sts    'only the first row can be disabled (sometimes)

            ClearCbwSlot.Text = "Clear " & cbwLetterOne & " Slot " & vtCol.ClickedRow
            ClearCbwSlot.Enabled = Enabled

            ClearCbwPort.Text = "Clear " & cbwLetterOne
            ClearCbwPort.Enabled = Enabled


            ' For CBW columns valrevexPortIndex is 1 to 6, which matches CbwPorts.
            AllowCbwVTSlot1.Checked = CbwPorts(vtCol.valrevexPortIndex).PortVT.VtOnSlot1Set
            ' Only the first slot row can switch the VT-on-slot-1 option.
            AllowCbwVTSlot1.Enabled = (row = 0)     ' only enabled for first row


            ' When the first row holds a slot that is not Sts, Not Enabled is True, and all twelve
            ' STS items are disabled.
            SetAvailableStsSpe(cmSlotConfig, Not Enabled)


        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".cmSlotConfig_Popup")
        End Try
    End Sub

    Private Sub ClearTable_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles ClearTable.Click
        Try
            ' Covers all seven columns and 28 VTs each. ClearHairpinnedVt reads the partner from
            ' the VT, so it runs before that VT is unassigned.
            For i As Integer = 0 To 6
                For j As Integer = 0 To 27

                    ClearHairpinnedVt(PortVTColumns(i).VT(j))
                    PortVTColumns(i).UnassignVt(j)
                Next
            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearTable_Click")
        End Try
    End Sub

    Private Sub ClearPort_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles ClearPort.Click

        Try
            Dim Mi As MenuItem = CType(sender, MenuItem)
            Dim menu As ContextMenu = Mi.GetContextMenu
            Dim vtPort As valrevexVtPort = menu.SourceControl

            ' Clears every VT of the clicked column, releasing each hairpin partner first.
            For j As Integer = 0 To 27
                ClearHairpinnedVt(vtPort.VT(j))
                vtPort.UnassignVt(j)
            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearPort_Click")
        End Try
    End Sub

    Private Sub ClearVt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearVt.Click
        Try
            Dim Mi As MenuItem = CType(sender, MenuItem)
            Dim menu As ContextMenu = Mi.GetContextMenu
            Dim PortVt As valrevexVtPort = menu.SourceControl
            Dim Row As Integer = PortVt.ClickedRow - 1 ' off by 1 because row zero in SourceControl is VtOrSlot

            ' The partner is released while this VT still records it; the VT is unassigned
            ' afterwards.
            ClearHairpinnedVt(PortVt.VT(Row))
            PortVt.UnassignVt(Row)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearVt_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Removes only the partner end of a hairpin; the caller unassigns pVt itself. For example, a
    ''' VT hairpinned with Port 3 and Vt 9 leads to PortVTColumns(3).UnassignVt(9).
    ''' </summary>
    Private Sub ClearHairpinnedVt(ByVal pVt As CVt)
        Try
            If pVt.Hairpinned Then
                Dim partnerPort As Integer = pVt.Port
                Dim partnerVt As Integer = pVt.Vt
                ' A partner that is no longer marked Hairpinned is left as it is.
                If partnerPort >= 0 AndAlso _
                    partnerVt >= 0 AndAlso _
                    PortVTColumns(partnerPort).VT(partnerVt).Hairpinned Then   'the partner is present. Remove the pair

                    PortVTColumns(partnerPort).UnassignVt(partnerVt)

                End If
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearHairpinnedVt")
        End Try

    End Sub

    ''' <summary>
    ''' Mi is a VT sub-item under an STS item, so ParentMi.Index gives the STS (0 to 11) and
    ''' Mi.Index gives the VT (0 to 27). Picking the sixth VT under "STS-1 #4" calls AssignVt(Row,
    ''' False, 3, 5).
    ''' </summary>
    Private Sub ConnectVT_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim Mi As MenuItem = CType(sender, MenuItem)
            Dim ParentMi As MenuItem = CType(Mi.Parent, MenuItem)
            ' The context menu is reached through the STS item because Mi is nested one level
            ' deeper.
            Dim menu As ContextMenu = ParentMi.GetContextMenu
            Dim PortVt As valrevexVtPort = menu.SourceControl
            Dim Row As Integer = PortVt.ClickedRow - 1

            ' A VT that was hairpinned gives up its old partner before it is reconnected.
            ClearHairpinnedVt(PortVt.VT(Row))

            PortVt.AssignVt(Row, False, ParentMi.Index, Mi.Index)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ConnectVT_Click")
        End Try

    End Sub

    Private Sub ConnectPort_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim Mi As MenuItem = CType(sender, MenuItem)
            Dim menu As ContextMenu = Mi.GetContextMenu
            Dim PortVt As valrevexVtPort = menu.SourceControl

            ' Row r goes to VT r of the chosen STS. For example, "STS-1 #2" gives Mi.Index 1, so
            ' VT(10) is assigned to STS 1, VT 10.
            For Row As Integer = 0 To 27
                ClearHairpinnedVt(PortVt.VT(Row))
                PortVt.AssignVt(Row, False, Mi.Index, Row)

            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ConnectPort_Click")
        End Try

    End Sub

    ''' <summary>
    ''' Writes both ends with True and each other's coordinates. For example, VT row 5 of column 2
    ''' hairpinned to VT 10 of column 4 calls PortVTColumns(4).AssignVt(10, True, 2, 5) and then
    ''' PortVt.AssignVt(5, True, 4, 10).
    ''' </summary>
    Private Sub HpVt_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            '           Cbwport can be A-F
            Dim Mi As MenuItem = CType(sender, MenuItem)
            Dim ParentMi As MenuItem = CType(Mi.Parent, MenuItem)
            Dim menu As ContextMenu = ParentMi.GetContextMenu
            Dim PortVt As valrevexVtPort = menu.SourceControl
            Dim Row As Integer = PortVt.ClickedRow - 1
            Dim cbwPort As Integer
            Dim cbwVt As Integer

            ' Only the clicked VT's previous partner is released here.
            ClearHairpinnedVt(PortVt.VT(Row))

            ' The parent item's index equals the PortVTColumns index because of how HpVT_Popup
            ' built the menu.
            cbwPort = ParentMi.Index
            cbwVt = Mi.Index

            PortVTColumns(cbwPort).AssignVt(cbwVt, True, PortVt.valrevexPortIndex, Row)
            PortVt.AssignVt(Row, True, cbwPort, cbwVt)


        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".HpVt_Click")
        End Try

    End Sub

    Private Sub HpPort_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim Cbwport As Integer
            Dim Mi As MenuItem = CType(sender, MenuItem)
            Dim menu As ContextMenu = Mi.GetContextMenu
            Dim PortVt As valrevexVtPort = menu.SourceControl
            ' The item's index is the target column, because HpPort_Popup placed the port clones
            ' at indexes 1 to 6.
            Cbwport = Mi.Index

            ' Hairpins row to row, so VT r of the clicked column pairs with VT r of the target,
            ' for all 28 rows.
            For Row As Integer = 0 To 27
                ClearHairpinnedVt(PortVt.VT(Row))
                PortVTColumns(Cbwport).AssignVt(Row, True, PortVt.valrevexPortIndex, Row)
                PortVt.AssignVt(Row, True, Cbwport, Row)

            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".HpPort_Click")
        End Try
    End Sub

    ''' <summary>
    ''' When vtAllowed is True, all twelve STS items are disabled. Otherwise an STS is enabled only
    ''' if the parent reports it as bulk and no slot column already uses it.
    ''' </summary>
    Private Sub SetAvailableStsSpe(ByVal menu As System.Windows.Forms.ContextMenu, _
                            ByVal vtAllowed As Boolean)
        If vtAllowed Then
            For i As Integer = 0 To 11
                menu.MenuItems(i).Enabled = False
            Next
        Else
            For index As Integer = 0 To 11
                Dim Mi As MenuItem = menu.MenuItems(index)
                Mi.Enabled = m_ParentInfo.GetSTSBulk(index)
                If Mi.Enabled Then
                    For i As Integer = 1 To PortSlotColumns.GetUpperBound(0)
                        ' Element 0 of PortSlotColumns is Nothing, hence this guard and the start
                        ' at 1.
                        If PortSlotColumns(i) IsNot Nothing AndAlso PortSlotColumns(i).StsUsed(index) Then
                            Mi.Enabled = False
                            Exit For
                        End If
                    Next    ' cbwport
                End If
            Next    'sts

        End If

    End Sub

    Private Sub ClearSpe_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles ClearSpe.Click
        Try
            Dim Mi As MenuItem = CType(sender, MenuItem)
            Dim menu As ContextMenu = Mi.GetContextMenu
            Dim vtCol As valrevexSlots = menu.SourceControl

            ' An SPE column works only through slot 0.
            ClearHairpinnedSlot(vtCol.Slot(0))
            vtCol.UnassignSlot(0)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearSpe_Click")
        End Try
    End Sub

    Private Sub ConnectSpe_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim Mi As MenuItem = CType(sender, MenuItem)
            Dim menu As ContextMenu = Mi.GetContextMenu
            Dim vtCol As valrevexSlots = menu.SourceControl

            ClearHairpinnedSlot(vtCol.Slot(0))
            ' The item's Index (0 to 11) is the STS given to slot 0.
            vtCol.AssignSlot(0, False, 0, Mi.Index)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ConnectSpe_Click")
        End Try

    End Sub

    ''' <summary>
    ''' Releases only the partner end of a slot hairpin. The port must be above 0, unlike the VT
    ''' version, because PortSlotColumns(0) is Nothing.
    ''' </summary>
    Private Sub ClearHairpinnedSlot(ByVal pSlot As CSlot)
        Try
            If pSlot.Hairpinned Then
                Dim partnerCbwport As Integer = pSlot.Port
                Dim partnerSlot As Integer = pSlot.Slot
                If partnerCbwport > 0 AndAlso _
                    partnerSlot >= 0 AndAlso _
                    PortSlotColumns(partnerCbwport).Slot(partnerSlot).Hairpinned Then   'the partner is present. Remove the pair

                    PortSlotColumns(partnerCbwport).UnassignSlot(partnerSlot)

                End If
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearHairpinnedSlot")
        End Try

    End Sub

    Private Sub ConnectCbwSlot_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim Mi As MenuItem = CType(sender, MenuItem)
            Dim menu As ContextMenu = Mi.GetContextMenu
            Dim vtCol As valrevexSlots = menu.SourceControl
            Dim Row As Integer = vtCol.ClickedRow - 1 ' off by 1 because row zero in SourceControl is VtOrSlot

            ClearHairpinnedSlot(vtCol.Slot(Row))
            ' The slot's old hairpin partner is released above before the slot is tied to STS
            ' Mi.Index.
            vtCol.AssignSlot(Row, False, 0, Mi.Index)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ConnectCbwSlot_Click")
        End Try
    End Sub

    Private Sub ClearCbwSlot_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles ClearCbwSlot.Click
        Try
            Dim Mi As MenuItem = CType(sender, MenuItem)
            Dim menu As ContextMenu = Mi.GetContextMenu
            Dim vtCol As valrevexSlots = menu.SourceControl
            Dim Row As Integer = vtCol.ClickedRow - 1 ' off by 1 because row zero in SourceControl is VtOrSlot
            Dim cbwSlot As CSlot
            cbwSlot = vtCol.Slot(Row)

            ' This inline release accepts a port of 0 or more and does not check that the partner
            ' is still hairpinned, unlike ClearHairpinnedSlot.
            If cbwSlot.Hairpinned AndAlso _
              cbwSlot.Port >= 0 AndAlso _
              cbwSlot.Slot >= 0 Then

                PortSlotColumns(cbwSlot.Port).UnassignSlot(cbwSlot.Slot)
            End If
            vtCol.UnassignSlot(Row)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearCbwSlot_Click")
        End Try
    End Sub

    Private Sub ClearCbwPort_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles ClearCbwPort.Click
        Try
            Dim Mi As MenuItem = CType(sender, MenuItem)
            Dim menu As ContextMenu = Mi.GetContextMenu
            Dim vtCol As valrevexSlots = menu.SourceControl

            ' Uses the column's own NumberOfRows rather than a fixed count, releasing each hairpin
            ' partner before unassigning the row.
            For Row As Integer = 0 To vtCol.NumberOfRows - 1

                ClearHairpinnedSlot(vtCol.Slot(Row))
                vtCol.UnassignSlot(Row)

            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearCbwPort_Click")
        End Try
    End Sub

    Private Sub AllowCbwVTSlot1_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles AllowCbwVTSlot1.Click
        Dim Mi As MenuItem
        Dim menu As ContextMenu
        Dim vtCol As valrevexSlots

        Try
            Mi = CType(sender, MenuItem)
            menu = Mi.GetContextMenu
            vtCol = menu.SourceControl

            ' A WinForms MenuItem does not toggle Checked by itself, so the handler flips it.
            AllowCbwVTSlot1.Checked = Not AllowCbwVTSlot1.Checked

            ' SetAvailablePorts reads this flag to decide whether this port can take part in VT
            ' hairpins.
            PortVTColumns(vtCol.valrevexPortIndex).VtOnSlot1Set = AllowCbwVTSlot1.Checked

            ' Re-enabling restores the column only if it was edited. After Restore, each
            ' hairpinned VT also restores its partner so that the pair comes back together.
            If AllowCbwVTSlot1.Checked Then         'restore
                If PortVTColumns(vtCol.valrevexPortIndex).IsEdited Then

                    PortVTColumns(vtCol.valrevexPortIndex).Restore()
                    For row As Integer = 0 To PortVTColumns(vtCol.valrevexPortIndex).NumberOfVts - 1
                        Dim vt As CVt = PortVTColumns(vtCol.valrevexPortIndex).VT(row)

                        If vt.Hairpinned Then
                            Dim partnerPort As Integer = vt.Port
                            Dim partnerVt As Integer = vt.Vt
                            If partnerPort >= 0 AndAlso _
                                partnerVt >= 0 Then   'partner should be present. Restore the partner

                                PortVTColumns(partnerPort).RestoreVt(partnerVt)

                            End If
                        End If
                    Next

                End If
            Else                    'clear VTs
                ' Disabling clears all 28 VTs of this port, releasing hairpin partners first.
                For row As Integer = 0 To 27
                    ClearHairpinnedVt(PortVTColumns(vtCol.valrevexPortIndex).VT(row))
                    PortVTColumns(vtCol.valrevexPortIndex).UnassignVt(row)
                Next
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".AllowCbwVTSlot1_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Handles a CBW mode change reported for one VT, clearing or restoring it. VTs marked
    ''' HasBeenPasted are skipped. And and AndAlso share the same precedence, so PortVTColumns is
    ''' indexed only after both port and vt are in range (0 to 6 and 0 to 27).
    ''' </summary>
    Private Sub VtPortModeChanged(ByVal port As Integer, ByVal vt As Integer, ByVal clear As Boolean)
        Try

            If port >= 0 And port < 7 AndAlso _
                vt >= 0 And vt < 28 AndAlso Not PortVTColumns(port).VT(vt).HasBeenPasted Then
                'OK.
                If clear Then       'Clear it
                    PortVTColumns(port).UnassignVt(vt)
                Else        'Restore it
                    PortVTColumns(port).RestoreVt(vt)

                End If

            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".VtPortModeChanged")
        End Try
    End Sub

    ''' <summary>
    ''' When a slot of portOrig is restored, every slot in the other slot columns that carries the
    ''' same STS is restored too. For example, port 2 restoring STS 5 restores the STS 5 slots in
    ''' columns 1 and 3 to 6.
    ''' </summary>
    Private Sub CbwSlotRestored(ByVal portOrig As Integer, ByVal sts As Integer, ByVal clear As Boolean)
        Try
            For port As Integer = 1 To PortSlotColumns.GetUpperBound(0)
                If port <> portOrig Then       'dont look at original
                    For slot As Integer = 0 To PortSlotColumns(port).NumberOfSlots - 1

                        If PortSlotColumns(port).Slot(slot).Sts = sts Then
                            PortSlotColumns(port).RestoreSlot(slot)
                        End If
                    Next
                End If
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".CbwSlotRestored")
        End Try

    End Sub

End Class
