' Lets the user maintain a static list of allowed MAC addresses for each of eight Ethernet ports,
' and lays out the port setup tab to suit the unit's firmware and option level. Each port has its
' own allowed-address table control. The port selector's current port chooses which table the Add,
' Edit, Delete and save handlers work on. Add and Edit open a shared editor group, and the
' editor's result comes back through MacToAdd, which writes a MAC and, where the port type allows,
' a QVID into one slot. m_UnitOption and m_FirmwareVersion decide the layout everywhere: option
' above 1 or firmware 64 and up gives the wider layout with the QVID column, and lower values give
' the narrow one.
<CLSCompliant(False)>
Partial Public Class Eth1000
    Inherits UnitBaseControl

#Region "Static Mac Address Table"

    ''' <summary>
    ''' Copies the firmware version and unit option into all eight port tables, so each table can
    ''' adjust to the unit's capabilities. In the narrow case (option below 2 and firmware below 64)
    ''' the editor group shrinks to 230, the same width PortTypeM_TextChanged uses when no QVID
    ''' field is shown.
    ''' </summary>
    Private Sub StaticMacTabConfigure()
        Try
            ValrevexGbeMacAllowed1.FirmwareVersion = m_FirmwareVersion
            ValrevexGbeMacAllowed2.FirmwareVersion = m_FirmwareVersion
            ValrevexGbeMacAllowed3.FirmwareVersion = m_FirmwareVersion
            ValrevexGbeMacAllowed4.FirmwareVersion = m_FirmwareVersion
            ValrevexGbeMacAllowed5.FirmwareVersion = m_FirmwareVersion
            ValrevexGbeMacAllowed6.FirmwareVersion = m_FirmwareVersion
            ValrevexGbeMacAllowed7.FirmwareVersion = m_FirmwareVersion
            ValrevexGbeMacAllowed8.FirmwareVersion = m_FirmwareVersion

            ValrevexGbeMacAllowed1.UnitOption = m_UnitOption
            ValrevexGbeMacAllowed2.UnitOption = m_UnitOption
            ValrevexGbeMacAllowed3.UnitOption = m_UnitOption
            ValrevexGbeMacAllowed4.UnitOption = m_UnitOption
            ValrevexGbeMacAllowed5.UnitOption = m_UnitOption
            ValrevexGbeMacAllowed6.UnitOption = m_UnitOption
            ValrevexGbeMacAllowed7.UnitOption = m_UnitOption
            ValrevexGbeMacAllowed8.UnitOption = m_UnitOption

            ' This test is the exact negation of the "m_UnitOption > 1 OrElse m_FirmwareVersion >
            ' 63" test in MacToAdd for whole-number values, so the two places always agree on
            ' which mode applies.
            If m_UnitOption < 2 AndAlso m_FirmwareVersion < 64 Then
                Me.grbEdit.Width = 230
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".StaticMacTabConfigure")
        End Try
    End Sub

    ''' <summary>
    ''' Idx is zero-based, while the table numbers and PortSelect4.SelectedPort are one-based. The
    ''' method brings the chosen port's table forward with no selection, hides the others, tells the
    ''' port-type control which port it now describes, and then reloads that port's allowed list
    ''' through flipPortb.
    ''' </summary>
    Private Sub PortSelect4_PortChanged(ByVal Idx As Integer, ByVal Enabled As Boolean)
        Try
            ' Both checks return before any table is touched, so nothing changes while no unit is
            ' attached or when no port is selected (-1).
            If Unit Is Nothing Then Exit Sub ' if called with both null
            If Idx < 0 Then Exit Sub

            Dim ValrevexGbeMacAllowedN As valrevexGbeMacAllowed

            Select Case Idx + 1
                Case 1
                    ValrevexGbeMacAllowedN = ValrevexGbeMacAllowed1
                Case 2
                    ValrevexGbeMacAllowedN = ValrevexGbeMacAllowed2
                Case 3
                    ValrevexGbeMacAllowedN = ValrevexGbeMacAllowed3
                Case 4
                    ValrevexGbeMacAllowedN = ValrevexGbeMacAllowed4
                Case 5
                    ValrevexGbeMacAllowedN = ValrevexGbeMacAllowed5
                Case 6
                    ValrevexGbeMacAllowedN = ValrevexGbeMacAllowed6
                Case 7
                    ValrevexGbeMacAllowedN = ValrevexGbeMacAllowed7
                Case 8
                    ValrevexGbeMacAllowedN = ValrevexGbeMacAllowed8
                Case Else
                    ValrevexGbeMacAllowedN = ValrevexGbeMacAllowed1
            End Select

            With ValrevexGbeMacAllowedN
                .Visible = True
                .BringToFront()
                ' Clearing the selection means Add looks for a free slot and Edit or Delete ask
                ' for a slot, instead of acting on a row left selected from an earlier visit.
                .SelectedIndex = -1
            End With

            ' ShowOneOnly sets Visible on all eight tables, so it has the last word on which table
            ' shows. With Idx = 2, only table 3 stays visible.
            ShowOneOnly(Idx)
            ' Setting this index before the reload lets the port-type control describe the same
            ' port whose table is about to be refilled.
            PortTypeM.valrevexDpArrayIndex = Idx
            ' reset port 
            flipPortb(Idx + 1)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".PortSelect4_PortChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Makes exactly one table visible when idx is 0 to 7. Any other value hides all eight.
    ''' </summary>
    Private Sub ShowOneOnly(ByVal idx As Integer)
        ValrevexGbeMacAllowed1.Visible = (idx = 0)
        ValrevexGbeMacAllowed2.Visible = (idx = 1)
        ValrevexGbeMacAllowed3.Visible = (idx = 2)
        ValrevexGbeMacAllowed4.Visible = (idx = 3)
        ValrevexGbeMacAllowed5.Visible = (idx = 4)
        ValrevexGbeMacAllowed6.Visible = (idx = 5)
        ValrevexGbeMacAllowed7.Visible = (idx = 6)
        ValrevexGbeMacAllowed8.Visible = (idx = 7)
    End Sub

    ''' <summary>
    ''' Takes a one-based port number and stores it back in grbAllowedSel.Tag as a zero-based index,
    ''' then asks ResetCollection to reload the allowed-address data without the flag. The wait
    ''' cursor is restored in Finally, so an error cannot leave it showing.
    ''' </summary>
    Private Sub flipPortb(ByVal portnum As Integer)
        Try
            Me.Cursor = Cursors.WaitCursor
            grbAllowedSel.Tag = portnum - 1
            If m_UnitOption < 2 AndAlso m_FirmwareVersion < 64 Then
                ' The collection index is the MAC table tab's position in the main tab control
                ' plus the allowed page's position in the MAC tab control. In the wider mode one
                ' more is added. For example, positions 3 and 0 give 3 in narrow mode and 4 in
                ' wide mode.
                ResetCollection(CInt(MainTabControl.TabPages.IndexOf(TabMacTable) + MacTabControl.TabPages.IndexOf(tpAllowed)), False)
            Else
                ResetCollection(CInt(MainTabControl.TabPages.IndexOf(TabMacTable) + MacTabControl.TabPages.IndexOf(tpAllowed)) + 1, False)
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".flipPortb")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Opens the editor for a new entry with an all-zero MAC and QVID "1". If the user has not
    ''' picked a row, the first free slot of the current port's table is selected to show where the
    ''' entry will go. When the table is full, FirstFreeSlot returns -1 and the selection stays
    ''' empty.
    ''' </summary>
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim allowedTable As valrevexGbeMacAllowed
            Select Case PortSelect4.SelectedPort
                Case 1
                    allowedTable = ValrevexGbeMacAllowed1
                Case 2
                    allowedTable = ValrevexGbeMacAllowed2
                Case 3
                    allowedTable = ValrevexGbeMacAllowed3
                Case 4
                    allowedTable = ValrevexGbeMacAllowed4
                Case 5
                    allowedTable = ValrevexGbeMacAllowed5
                Case 6
                    allowedTable = ValrevexGbeMacAllowed6
                Case 7
                    allowedTable = ValrevexGbeMacAllowed7
                Case 8
                    allowedTable = ValrevexGbeMacAllowed8
                Case Else
                    allowedTable = ValrevexGbeMacAllowed1
            End Select
            If allowedTable.SelectedIndex = -1 Then
                allowedTable.SelectedIndex = FirstFreeSlot()
            End If
            GbeAddressToAdd1.SelectedMacAddress = "00:00:00:00:00:00"
            GbeAddressToAdd1.SelectedQvid = "1"
            ' EditMode False tells MacToAdd to pick the first free slot itself and to check for
            ' duplicates.
            GbeAddressToAdd1.EditMode = False
            grbEdit.Visible = True
            grbEdit.BringToFront()
            GbeAddressToAdd1.FirstField()
        Catch ex As Exception
            MsgBox("Add")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the selected slot's MAC, and its QVID when there is one, into the editor in edit mode,
    ''' so MacToAdd writes back into that same slot. With no row selected, only a warning is shown.
    ''' </summary>
    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            Dim allowedTable As valrevexGbeMacAllowed
            Select Case PortSelect4.SelectedPort
                Case 1
                    allowedTable = ValrevexGbeMacAllowed1
                Case 2
                    allowedTable = ValrevexGbeMacAllowed2
                Case 3
                    allowedTable = ValrevexGbeMacAllowed3
                Case 4
                    allowedTable = ValrevexGbeMacAllowed4
                Case 5
                    allowedTable = ValrevexGbeMacAllowed5
                Case 6
                    allowedTable = ValrevexGbeMacAllowed6
                Case 7
                    allowedTable = ValrevexGbeMacAllowed7
                Case 8
                    allowedTable = ValrevexGbeMacAllowed8
                Case Else
                    allowedTable = ValrevexGbeMacAllowed1
            End Select

            ' has to go into slot selectedindex for this port
            Dim slot As Integer = allowedTable.SelectedIndex
            If slot > -1 Then
                GbeAddressToAdd1.SelectedMacAddress = allowedTable.MacEntry(slot)

                ' An error while reading the QVID is ignored, so editing still opens and the
                ' editor keeps whatever QVID it held before, such as a port whose table keeps no
                ' QVIDs.
                Try
                    GbeAddressToAdd1.SelectedQvid = allowedTable.QvidEntry(slot)
                Catch
                End Try

                GbeAddressToAdd1.EditMode = True
                grbEdit.Visible = True
                grbEdit.BringToFront()
                GbeAddressToAdd1.FirstField()
            Else
                MsgBox(" Select destination slot to edit", MsgBoxStyle.Exclamation, "Warning")
            End If
        Catch ex As Exception
            MsgBox("Edit")
            TransferError(ex, Me.Name & ".EditClick")
        End Try
    End Sub

    ''' <summary>
    ''' Empties the selected slot by writing "-" to its MAC and QVID. FirstFreeSlot treats "-" as
    ''' free, so the next Add can reuse that slot.
    ''' </summary>
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If Unit Is Nothing Then Exit Sub
            Dim allowedTable As valrevexGbeMacAllowed
            Select Case PortSelect4.SelectedPort
                Case 1
                    allowedTable = ValrevexGbeMacAllowed1
                Case 2
                    allowedTable = ValrevexGbeMacAllowed2
                Case 3
                    allowedTable = ValrevexGbeMacAllowed3
                Case 4
                    allowedTable = ValrevexGbeMacAllowed4
                Case 5
                    allowedTable = ValrevexGbeMacAllowed5
                Case 6
                    allowedTable = ValrevexGbeMacAllowed6
                Case 7
                    allowedTable = ValrevexGbeMacAllowed7
                Case 8
                    allowedTable = ValrevexGbeMacAllowed8
                Case Else
                    allowedTable = ValrevexGbeMacAllowed1
            End Select

            ' has to go into slot selectedindex for this port
            Dim slot As Integer = allowedTable.SelectedIndex
            If slot > -1 Then
                allowedTable.MacEntry(slot) = "-"
                allowedTable.QvidEntry(slot) = "-"
            Else
                MsgBox("Select MAC address to delete", MsgBoxStyle.Exclamation, "Warning")
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".cmdDelete_Click")
        End Try
    End Sub

#Region "GbeAddressToAdd1"

    ''' <summary>
    ''' Clears the selection on all eight tables, not only the current port's table. A slot that Add
    ''' pre-selected therefore does not stay selected after the user cancels.
    ''' </summary>
    Private Sub GbeAddressToAdd1_OnAddCancelled()

        ValrevexGbeMacAllowed1.SelectedIndex = -1
        ValrevexGbeMacAllowed2.SelectedIndex = -1
        ValrevexGbeMacAllowed3.SelectedIndex = -1
        ValrevexGbeMacAllowed4.SelectedIndex = -1
        ValrevexGbeMacAllowed5.SelectedIndex = -1
        ValrevexGbeMacAllowed6.SelectedIndex = -1
        ValrevexGbeMacAllowed7.SelectedIndex = -1
        ValrevexGbeMacAllowed8.SelectedIndex = -1

    End Sub

    ''' <summary>
    ''' Receives the editor's result and stores it in the current port's table. In edit mode it
    ''' writes to the selected slot. Otherwise it writes to the first free slot, and -1 there means
    ''' the table is full. The broadcast address FF:FF:FF:FF:FF:FF is refused. Every path ends by
    ''' clearing the selection, refreshing the table and hiding the editor, so a refused entry also
    ''' closes the editor.
    ''' </summary>
    Private Sub MacToAdd(ByVal NewAddr As String, ByVal newVid As Integer)
        Try
            If Unit Is Nothing Then Exit Sub
            Dim allowedTable As valrevexGbeMacAllowed
            Select Case PortSelect4.SelectedPort
                Case 1
                    allowedTable = ValrevexGbeMacAllowed1
                Case 2
                    allowedTable = ValrevexGbeMacAllowed2
                Case 3
                    allowedTable = ValrevexGbeMacAllowed3
                Case 4
                    allowedTable = ValrevexGbeMacAllowed4
                Case 5
                    allowedTable = ValrevexGbeMacAllowed5
                Case 6
                    allowedTable = ValrevexGbeMacAllowed6
                Case 7
                    allowedTable = ValrevexGbeMacAllowed7
                Case 8
                    allowedTable = ValrevexGbeMacAllowed8
                Case Else
                    allowedTable = ValrevexGbeMacAllowed1
            End Select

            ' has to go into slot selectedindex for this port
            Dim slot As Integer
            If GbeAddressToAdd1.EditMode Then
                slot = allowedTable.SelectedIndex
            Else
                slot = FirstFreeSlot()
            End If
            If slot = -1 Then
                MsgBox("Allowed MAC address table is full." & vbCrLf & _
                       "Please delete one or more MAC addresses and retry add operation.", MsgBoxStyle.Exclamation, "Warning")
            Else
                ' MACs are compared and stored in upper case, so "ff:ff:ff:ff:ff:ff" is refused as
                ' well, and the duplicate check does not depend on how the user typed the letters.
                If NewAddr.ToUpper = "FF:FF:FF:FF:FF:FF" Then
                    MsgBox("Broadcast address is not allowed for this port", MsgBoxStyle.Exclamation, "Warning")
                ElseIf allowedTable.NumSlotsUsed > 0 Then
                    ' check dup
                    If Not GbeAddressToAdd1.EditMode And allowedTable.CheckDuplicate(NewAddr.ToUpper, newVid) Then
                        MsgBox("That address is already allowed for this port", MsgBoxStyle.Exclamation, "Warning")
                    Else
                        allowedTable.MacEntry(slot) = NewAddr.ToUpper
                        ' The QVID is stored only in the wider mode and only when the port type
                        ' text contains "Q". That covers Q-Access, Q-Trunk and QinP-Trunk, but not
                        ' P-Access or P-Trunk. For other ports the slot's QVID is left as it was.
                        If m_UnitOption > 1 OrElse m_FirmwareVersion > 63 Then
                            If PortTypeM.Text.Contains("Q") Then
                                allowedTable.QvidEntry(slot) = GbeAddressToAdd1.SelectedQvid
                            End If
                        End If
                    End If
                Else
                    allowedTable.MacEntry(slot) = NewAddr.ToUpper
                    If m_UnitOption > 1 OrElse m_FirmwareVersion > 63 Then
                        If PortTypeM.Text.Contains("Q") Then
                            allowedTable.QvidEntry(slot) = GbeAddressToAdd1.SelectedQvid
                        End If
                    End If
                End If
            End If
            allowedTable.SelectedIndex = -1
            allowedTable.Refresh()
            grbEdit.Visible = False
            grbEdit.SendToBack()
        Catch ex As Exception
            TransferError(ex, Me.Name & ".MacToAdd")
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Returns the index of the first slot in the current port's table whose MAC is "-". It scans
    ''' slots 0 to 19 in order. It returns -1 when all twenty are used or when reading the table
    ''' raises an error.
    ''' </summary>
    Private Function FirstFreeSlot() As Integer
        Dim FreeSlot As Integer = -1
        Try
            Dim allowedTable As valrevexGbeMacAllowed
            Select Case PortSelect4.SelectedPort
                Case 1
                    allowedTable = ValrevexGbeMacAllowed1
                Case 2
                    allowedTable = ValrevexGbeMacAllowed2
                Case 3
                    allowedTable = ValrevexGbeMacAllowed3
                Case 4
                    allowedTable = ValrevexGbeMacAllowed4
                Case 5
                    allowedTable = ValrevexGbeMacAllowed5
                Case 6
                    allowedTable = ValrevexGbeMacAllowed6
                Case 7
                    allowedTable = ValrevexGbeMacAllowed7
                Case 8
                    allowedTable = ValrevexGbeMacAllowed8
                Case Else
                    allowedTable = ValrevexGbeMacAllowed1
            End Select

            ' collection is zero based
            Dim index As Integer

            For index = 0 To 19
                If allowedTable.MacEntry(index) = "-" Then
                    FreeSlot = index
                    Exit For
                End If
            Next

        Catch ex As Exception
            TransferError(ex, Me.Name & ".FirstFreeSlot")
        End Try
        Return FreeSlot

    End Function

    ''' <summary>
    ''' Handles "Full", "Empty" and other state reports from the tables, but acts only when the
    ''' report comes from the table of the port now selected, so hidden tables cannot change the
    ''' buttons. A SelectedPort outside 1 to 8 leaves myFlag False, and nothing changes.
    ''' </summary>
    Private Sub TableStateChanged(ByVal sender As System.Object, _
              ByVal TableState As String)
        Try

            'drop into the table at exit from the control
            If Unit Is Nothing Then Exit Sub
            Dim myFlag As Boolean = False
            Select Case PortSelect4.SelectedPort
                Case 1
                    myFlag = (sender Is ValrevexGbeMacAllowed1)
                Case 2
                    myFlag = (sender Is ValrevexGbeMacAllowed2)
                Case 3
                    myFlag = (sender Is ValrevexGbeMacAllowed3)
                Case 4
                    myFlag = (sender Is ValrevexGbeMacAllowed4)
                Case 5
                    myFlag = (sender Is ValrevexGbeMacAllowed5)
                Case 6
                    myFlag = (sender Is ValrevexGbeMacAllowed6)
                Case 7
                    myFlag = (sender Is ValrevexGbeMacAllowed7)
                Case 8
                    myFlag = (sender Is ValrevexGbeMacAllowed8)
            End Select

            If myFlag Then
                ' Full blocks Add, Empty blocks Edit and Delete, and any other state allows all
                ' three. Any port type text containing "P-Trunk" disables the buttons that would
                ' otherwise be enabled. That text also appears in "QinP-Trunk", so that type is
                ' disabled too, which matches PortTypeM_TextChanged.
                Select Case TableState
                    Case "Full"
                        cmdDelete.Enabled = Not PortTypeM.Text.Contains("P-Trunk")
                        cmdEdit.Enabled = Not PortTypeM.Text.Contains("P-Trunk")
                        cmdAdd.Enabled = False
                    Case "Empty"
                        cmdDelete.Enabled = False
                        cmdEdit.Enabled = False
                        cmdAdd.Enabled = Not PortTypeM.Text.Contains("P-Trunk")
                    Case Else
                        cmdDelete.Enabled = Not PortTypeM.Text.Contains("P-Trunk")
                        cmdEdit.Enabled = Not PortTypeM.Text.Contains("P-Trunk")
                        cmdAdd.Enabled = Not PortTypeM.Text.Contains("P-Trunk")
                End Select
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".TableStateChanged")
        End Try

    End Sub


    ' generate mac address help text
    Private Sub GbeAddress1_DescriptionChange(ByVal HelpDesc As String)

        lblHelp.Text = HelpDesc

    End Sub

    ''' <summary>
    ''' Re-lays out the allowed-address group whenever the port type text changes, and in the wider
    ''' mode also passes the type to the current table as its PortMode. The narrow mode always gives
    ''' the no-QVID layout with all buttons enabled. In the wider mode, the Q types widen the group
    ''' from 198 to 262 and the editor from 230 to 306 and show the QVID column. The two trunk types
    ''' that carry P disable editing.
    ''' </summary>
    Private Sub PortTypeM_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Try
            'drop into the table at exit from the port infomation control 
            If Unit Is Nothing Then Exit Sub
            If sender Is Nothing Then Exit Sub

            Dim allowedTable As valrevexGbeMacAllowed

            Select Case PortSelect4.SelectedPort
                Case 1
                    allowedTable = ValrevexGbeMacAllowed1
                Case 2
                    allowedTable = ValrevexGbeMacAllowed2
                Case 3
                    allowedTable = ValrevexGbeMacAllowed3
                Case 4
                    allowedTable = ValrevexGbeMacAllowed4
                Case 5
                    allowedTable = ValrevexGbeMacAllowed5
                Case 6
                    allowedTable = ValrevexGbeMacAllowed6
                Case 7
                    allowedTable = ValrevexGbeMacAllowed7
                Case 8
                    allowedTable = ValrevexGbeMacAllowed8
                Case Else
                    allowedTable = ValrevexGbeMacAllowed1
            End Select

            If m_UnitOption < 2 AndAlso m_FirmwareVersion < 64 Then
                Me.grbAllowed.Width = 198
                Me.lblQvid.Visible = False
                Me.cmdAdd.Left = 8
                Me.cmdEdit.Left = 74
                Me.cmdDelete.Left = 140
                Me.cmdAdd.Enabled = True
                Me.cmdEdit.Enabled = True
                Me.cmdDelete.Enabled = True
                Me.grbEdit.Width = 230
                Me.GbeAddressToAdd1.ShowQvid = False
            Else
                allowedTable.PortMode = PortTypeM.Text
                ' Text that matches none of these five cases still updates the table's PortMode,
                ' but the layout and buttons are left as they were.
                Select Case PortTypeM.Text
                    Case "P-Access"
                        Me.grbAllowed.Width = 198
                        Me.lblQvid.Visible = False
                        Me.cmdAdd.Left = 8
                        Me.cmdEdit.Left = 74
                        Me.cmdDelete.Left = 140
                        ' Button states come from the table's own full or empty flags here,
                        ' because TableStateChanged only reacts to state reports and may not have
                        ' run for this port yet.
                        Me.cmdAdd.Enabled = Not allowedTable.TableFull
                        Me.cmdEdit.Enabled = Not allowedTable.TableEmpty
                        Me.cmdDelete.Enabled = Not allowedTable.TableEmpty
                        Me.grbEdit.Width = 230
                        Me.GbeAddressToAdd1.ShowQvid = False
                    Case "Q-Access"
                        Me.grbAllowed.Width = 262
                        Me.lblQvid.Visible = True
                        Me.cmdAdd.Left = 42
                        Me.cmdEdit.Left = 108
                        Me.cmdDelete.Left = 172
                        Me.cmdAdd.Enabled = Not allowedTable.TableFull
                        Me.cmdEdit.Enabled = Not allowedTable.TableEmpty
                        Me.cmdDelete.Enabled = Not allowedTable.TableEmpty
                        Me.grbEdit.Width = 306
                        Me.GbeAddressToAdd1.ShowQvid = True
                    Case "P-Trunk"
                        Me.grbAllowed.Width = 198
                        Me.lblQvid.Visible = False
                        Me.cmdAdd.Left = 8
                        Me.cmdEdit.Left = 74
                        Me.cmdDelete.Left = 140
                        Me.cmdAdd.Enabled = False
                        Me.cmdEdit.Enabled = False
                        Me.cmdDelete.Enabled = False
                        Me.grbEdit.Width = 230
                        Me.GbeAddressToAdd1.ShowQvid = False
                    Case "Q-Trunk"
                        Me.grbAllowed.Width = 262
                        Me.lblQvid.Visible = True
                        Me.cmdAdd.Left = 42
                        Me.cmdEdit.Left = 108
                        Me.cmdDelete.Left = 172
                        Me.cmdAdd.Enabled = Not allowedTable.TableFull
                        Me.cmdEdit.Enabled = Not allowedTable.TableEmpty
                        Me.cmdDelete.Enabled = Not allowedTable.TableEmpty
                        Me.grbEdit.Width = 306
                        Me.GbeAddressToAdd1.ShowQvid = True
                    Case "QinP-Trunk"
                        Me.grbAllowed.Width = 262
                        Me.lblQvid.Visible = True
                        Me.cmdAdd.Left = 42
                        Me.cmdEdit.Left = 108
                        Me.cmdDelete.Left = 172
                        Me.cmdAdd.Enabled = False
                        Me.cmdEdit.Enabled = False
                        Me.cmdDelete.Enabled = False
                        Me.grbEdit.Width = 306
                        Me.GbeAddressToAdd1.ShowQvid = True
                End Select
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".PortTypeM_TextChanged")
        End Try

    End Sub

    ''' <summary>
    ''' The three MouseEnter handlers and the MouseLeave handler share lblHelp with the editor's
    ''' help text, so moving off a button clears whatever help was last shown.
    ''' </summary>
    Private Sub cmdAdd_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        lblHelp.Text = "Add static MAC Address to available slot"
    End Sub

    Private Sub cmdEdit_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        lblHelp.Text = "Edit static MAC Address in selected slot"
    End Sub

    Private Sub cmdDelete_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        lblHelp.Text = "Delete static MAC Address from selected slot"
    End Sub

    Private Sub xx_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        lblHelp.Text = ""
    End Sub

#End Region

#Region "Port Setup Tab"

    ''' <summary>
    ''' Passes the firmware version and unit option to the summary and learn controls, then picks
    ''' one of three layouts. The wider mode (option above 1 or firmware 64 and up) uses a 640-wide
    ''' summary with its Ethernet summary at 324. Firmware 32 to 63 keeps the 650-wide groups but
    ''' uses a 560-wide summary with the Ethernet summary at 244. Lower firmware disables CopyPort
    ''' and narrows the groups to 610. It also moves the security status, intruder, count and LAN
    ''' entry controls left and makes them narrower.
    ''' </summary>
    Private Sub PortSetupTabConfigure()
        Try

            ValrevexGbeSummary1.FirmwareVersion = m_FirmwareVersion
            ValrevexGbeSummary1.UnitOption = m_UnitOption
            ValrevexGbeLearn1.FirmwareVersion = m_FirmwareVersion
            ValrevexGbeLearn1.UnitOption = m_UnitOption

            ' This test uses >= 64 while the MAC table code uses > 63. For whole numbers both
            ' select the same units, so the two tabs switch to the wider mode together.
            If m_UnitOption > 1 OrElse m_FirmwareVersion >= 64 Then
                Me.CopyPort.Enabled = True
                Me.CopyPort.Left = 269
                Me.grbEther.Width = 650
                Me.ValrevexGbeSummary1.Width = 640
                Me.grbLearnSetup.Width = 650
                Me.ValrevexGbeLearn1.Width = 640
                Me.SecurityStatus1.Left = 88
                Me.SecurityStatus2.Left = 88
                Me.SecurityStatus3.Left = 88
                Me.SecurityStatus4.Left = 88
                Me.SecurityStatus5.Left = 88
                Me.SecurityStatus6.Left = 88
                Me.SecurityStatus7.Left = 88
                Me.SecurityStatus8.Left = 88
                Me.SecurityStatus1.Width = 114
                Me.SecurityStatus2.Width = 114
                Me.SecurityStatus3.Width = 114
                Me.SecurityStatus4.Width = 114
                Me.SecurityStatus5.Width = 114
                Me.SecurityStatus6.Width = 114
                Me.SecurityStatus7.Width = 114
                Me.SecurityStatus8.Width = 114
                Me.ValrevexGbeIntruder1.Left = 288
                Me.ValrevexGbeSecCount1.Left = 562
                Me.LanEntries.Left = 562
                Me.lblLanEntries.Left = 476
                Me.ValrevexGbeSummaryEth1.Left = 324
            ElseIf m_FirmwareVersion >= 32 Then
                Me.CopyPort.Enabled = True
                Me.CopyPort.Left = 269
                Me.grbEther.Width = 650
                Me.ValrevexGbeSummary1.Width = 560
                Me.grbLearnSetup.Width = 650
                Me.ValrevexGbeLearn1.Width = 640
                Me.SecurityStatus1.Left = 88
                Me.SecurityStatus2.Left = 88
                Me.SecurityStatus3.Left = 88
                Me.SecurityStatus4.Left = 88
                Me.SecurityStatus5.Left = 88
                Me.SecurityStatus6.Left = 88
                Me.SecurityStatus7.Left = 88
                Me.SecurityStatus8.Left = 88
                Me.SecurityStatus1.Width = 114
                Me.SecurityStatus2.Width = 114
                Me.SecurityStatus3.Width = 114
                Me.SecurityStatus4.Width = 114
                Me.SecurityStatus5.Width = 114
                Me.SecurityStatus6.Width = 114
                Me.SecurityStatus7.Width = 114
                Me.SecurityStatus8.Width = 114
                Me.ValrevexGbeIntruder1.Left = 288
                Me.ValrevexGbeSecCount1.Left = 562
                Me.LanEntries.Left = 562
                Me.lblLanEntries.Left = 476
                Me.ValrevexGbeSummaryEth1.Left = 244
            Else
                Me.CopyPort.Enabled = False
                Me.CopyPort.Left = 269
                Me.grbEther.Width = 610
                Me.ValrevexGbeSummary1.Width = 560
                Me.grbLearnSetup.Width = 610
                Me.ValrevexGbeLearn1.Width = 600
                Me.SecurityStatus1.Left = 116
                Me.SecurityStatus2.Left = 116
                Me.SecurityStatus3.Left = 116
                Me.SecurityStatus4.Left = 116
                Me.SecurityStatus5.Left = 116
                Me.SecurityStatus6.Left = 116
                Me.SecurityStatus7.Left = 116
                Me.SecurityStatus8.Left = 116
                Me.SecurityStatus1.Width = 76
                Me.SecurityStatus2.Width = 76
                Me.SecurityStatus3.Width = 76
                Me.SecurityStatus4.Width = 76
                Me.SecurityStatus5.Width = 76
                Me.SecurityStatus6.Width = 76
                Me.SecurityStatus7.Width = 76
                Me.SecurityStatus8.Width = 76
                Me.ValrevexGbeIntruder1.Left = 244
                Me.ValrevexGbeSecCount1.Left = 518
                Me.LanEntries.Left = 518
                Me.lblLanEntries.Left = 432
                Me.ValrevexGbeSummaryEth1.Left = 244
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".PortSetupTabConfigure")
        End Try
    End Sub

#End Region

End Class
