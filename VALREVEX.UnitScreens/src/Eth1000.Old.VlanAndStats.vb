' Points one shared set of bound controls at whichever port or TDM group the user picks, for the
' VLAN and statistics pages of this unit screen. For VLANs, SelectPort3_PortChanged calls
' FlipPortVLans to rebind the controls and then UpdateVLansPortView to choose which group boxes
' show for that port's type. PortType_TextChanged repeats the layout step when the type changes.
' For statistics, Port_SelectionChanged and the connector-picture hit test lead to flipPort, which
' rebinds the counters and clears them. Most handlers branch on m_UnitOption and
' m_FirmwareVersion, treating option below 2 with firmware below 64 as the older layout, and all
' return early while Unit is Nothing.
Imports ValrevexControls
Imports VCIDEFS.Milstd1553b_1

<System.CLSCompliant(False)> _
Partial Public Class Eth1000
    Inherits UnitBaseControl

#Region " Event handlers "

    ''' <summary>
    ''' Idx is the zero-based port index. A negative value means no port is selected, so every
    ''' per-port VLAN group is hidden and nothing is rebound. Rebinding runs before the layout step
    ''' so that the layout works against controls that already point at the new port.
    ''' </summary>
    Private Sub SelectPort3_PortChanged(ByVal Idx As Integer, ByVal Enabled As Boolean)
        Try
            If Unit Is Nothing Then Exit Sub
            If Idx < 0 Then
                grbQVLanStaticMembers.Visible = False
                grbPvlanMembers.Visible = False
                lblVlanNote.Visible = False
                lblVlanNote1.Visible = False

                grbPortType.Visible = False
                grbDefaultId.Visible = False
                grbFiltering.Visible = False
                Exit Sub
            End If
            FlipPortVLans(Idx)
            UpdateVLansPortView(Idx, True)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SelectPort3_PortChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Shows hover help in lblHelp while the pointer is over the group control; PvidGrp_MouseLeave
    ''' clears it again.
    ''' </summary>
    Private Sub PvidGrp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        lblHelp.Text = "The D-PVLAN ID for this Ethernet port is set to 'Group'."

    End Sub


    Private Sub PvidGrp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        lblHelp.Text = ""

    End Sub


    ''' <summary>
    ''' Only the older layout reacts here. Option below 2 with firmware below 32 just shows or hides
    ''' the static-member box. Firmware from 32 to 63 also swaps DefaultQvid for DefaultQvid9 and
    ''' sets DefaultQvid9's upper bound: 4000 while filtering is on, 4063 when it is off. With
    ''' option 2 or more, or firmware 64 or more, nothing changes.
    ''' </summary>
    Private Sub QvFilter_CheckedChanged(ByVal Enabled As Boolean)
        Try
            If Unit Is Nothing Then Exit Sub

            If m_UnitOption < 2 AndAlso m_FirmwareVersion < 32 Then
                grbQVLanStaticMembers.Visible = Enabled
                grbQVLanStaticMembers.BringToFront()
                clrQvMembers.valrevexDisableText = Not Enabled
            ElseIf m_UnitOption < 2 AndAlso m_FirmwareVersion < 64 Then
                If Enabled Then
                    DefaultQvid9.valrevexDpMax = 4000
                Else
                    DefaultQvid9.valrevexDpMax = 4063
                End If

                grbDefaultId.Visible = Enabled
                DefaultQvid.Visible = Not Enabled
                DefaultQvid9.Visible = Enabled
                grbPvlanMembers.Visible = False
                grbQVLanStaticMembers.Visible = Enabled
                grbQVLanStaticMembers.BringToFront()
                clrQvMembers.valrevexDisableText = Not Enabled
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".QvFilter_CheckedChanged")
        End Try

    End Sub

    ''' <summary>
    ''' Refreshes the layout when the user changes the port type, on the newer layout only; the
    ''' older layout exits at once.
    ''' </summary>
    Private Sub PortType_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Unit Is Nothing Then Exit Sub

            If m_UnitOption < 2 AndAlso m_FirmwareVersion < 64 Then Exit Sub

            ' PortSelect3.SelectedPort is one-based, so subtracting one gives the array index; for
            ' example, port 3 writes PortMode(2). When no port is selected the result is negative.
            ' The write is then skipped, and UpdateVLansPortView hides the per-port groups.
            Dim selectedPort As Integer = PortSelect3.SelectedPort - 1

            ' This property should set the array value for this port
            If selectedPort > -1 Then _
            ValrevexGbeQvFilter1.PortMode(selectedPort) = PortType.Text
            UpdateVLansPortView(selectedPort, False)
            Me.Refresh()

        Catch ex As Exception
            TransferError(ex, "PortType Changed")
        End Try

    End Sub

    ''' <summary>
    ''' Picks which VLAN group boxes are visible for one zero-based port. A negative index hides
    ''' them all. Otherwise the filtering box always shows and the port-type box shows except on the
    ''' older layout. The default-ID box shows only on the older layout, since Not(option &gt;= 2
    ''' OrElse firmware &gt;= 64) means option below 2 and firmware below 64.
    ''' </summary>
    Private Sub UpdateVLansPortView(ByVal selectedPortIndex As Integer, ByVal flipPorts As Boolean)
        Try
            If selectedPortIndex < 0 Then
                grbQVLanStaticMembers.Visible = False
                grbPvlanMembers.Visible = False
                lblVlanNote.Visible = False
                lblVlanNote1.Visible = False

                grbPortType.Visible = False
                grbDefaultId.Visible = False
                grbFiltering.Visible = False

            Else
                ' Show filtering box
                grbFiltering.Visible = True
                grbFiltering.BringToFront()
                ' Show Port type grp
                grbPortType.Visible = Not (m_UnitOption <= 1 AndAlso m_FirmwareVersion < 64)
                ' Show Default QVID box
                grbDefaultId.Visible = Not (m_UnitOption >= 2 OrElse m_FirmwareVersion >= 64)

                ' Set Port mode for Add to QVLAN button
                Select Case selectedPortIndex
                    ' Pushes the current port type into the matching membership control and raises
                    ' it and its PVLAN control over the other seven. An index above 7 falls back
                    ' to port 1's controls.
                    Case 0
                        QvLanMembers1.PortMode = PortType.Text
                        QvLanMembers1.BringToFront()
                        GbePvLanMembers1.BringToFront()
                    Case 1
                        QvLanMembers2.PortMode = PortType.Text
                        QvLanMembers2.BringToFront()
                        GbePvLanMembers2.BringToFront()
                    Case 2
                        QvLanMembers3.PortMode = PortType.Text
                        QvLanMembers3.BringToFront()
                        GbePvLanMembers3.BringToFront()
                    Case 3
                        QvLanMembers4.PortMode = PortType.Text
                        QvLanMembers4.BringToFront()
                        GbePvLanMembers4.BringToFront()
                    Case 4
                        QvLanMembers5.PortMode = PortType.Text
                        QvLanMembers5.BringToFront()
                        GbePvLanMembers5.BringToFront()
                    Case 5
                        QvLanMembers6.PortMode = PortType.Text
                        QvLanMembers6.BringToFront()
                        GbePvLanMembers6.BringToFront()
                    Case 6
                        QvLanMembers7.PortMode = PortType.Text
                        QvLanMembers7.BringToFront()
                        GbePvLanMembers7.BringToFront()
                    Case 7
                        QvLanMembers8.PortMode = PortType.Text
                        QvLanMembers8.BringToFront()
                        GbePvLanMembers8.BringToFront()
                    Case Else
                        QvLanMembers1.PortMode = PortType.Text
                        QvLanMembers1.BringToFront()
                        GbePvLanMembers1.BringToFront()
                End Select

                ' P-Access shows neither membership box, Q-Access and Q-Trunk show the static
                ' QVLAN box, and P-Trunk shows the PVLAN box. Only Q-Trunk leaves clrQvMembers
                ' text enabled, and any unrecognised text is handled like P-Access. Every branch
                ' first hides all eight default-QVID controls.
                Select Case PortType.Text
                    Case "P-Access"
                        grbPvlanMembers.Visible = False
                        grbQVLanStaticMembers.Visible = False
                        clrQvMembers.valrevexDisableText = True
                        lblDfltQvid.Visible = False
                        ShowOnlyOne(-1)
                        pvidGroup.SendToBack()


                        lblVlanNote1.Visible = False
                        lblVlanNote.Visible = False
                    Case "Q-Access"
                        grbQVLanStaticMembers.Visible = True
                        grbQVLanStaticMembers.BringToFront()
                        clrQvMembers.valrevexDisableText = True
                        grbPvlanMembers.Visible = False
                        lblDfltQvid.Visible = True
                        ShowOnlyOne(-1)
                        pvidGroup.SendToBack()

                        lblVlanNote1.Visible = False
                        lblVlanNote.Visible = False
                    Case "P-Trunk"
                        grbPvlanMembers.Visible = True
                        grbPvlanMembers.BringToFront()

                        grbQVLanStaticMembers.Visible = False
                        clrQvMembers.valrevexDisableText = True
                        lblDfltQvid.Visible = False
                        ShowOnlyOne(-1)
                        pvidGroup.BringToFront()
                        lblVlanNote1.Visible = True
                        lblVlanNote.Visible = True
                        ' Only the P-Trunk branch shows the two notes, and it places them at fixed
                        ' tops 20 pixels apart.
                        lblVlanNote1.Top = 508
                        lblVlanNote.Top = 528
                    Case "Q-Trunk"
                        grbQVLanStaticMembers.Visible = True
                        clrQvMembers.valrevexDisableText = False

                        grbQVLanStaticMembers.BringToFront()
                        grbPvlanMembers.Visible = False
                        lblDfltQvid.Visible = True
                        ShowOnlyOne(-1)
                        pvidGroup.SendToBack()


                        lblVlanNote1.Visible = False
                        lblVlanNote.Visible = False
                    Case Else
                        grbPvlanMembers.Visible = False
                        grbQVLanStaticMembers.Visible = False
                        clrQvMembers.valrevexDisableText = True
                        lblDfltQvid.Visible = False
                        ShowOnlyOne(-1)
                        pvidGroup.SendToBack()


                        lblVlanNote1.Visible = False
                        lblVlanNote.Visible = False

                End Select


            End If

            ' Runs after the branches, even for a negative index. For a Q- type it shows the
            ' selected port's default-QVID control. For example, Q-Trunk on index 2: the branch
            ' hides all eight, then this shows DfltQvid3.
            If PortType.Text.Contains("Q-") Then
                ShowOnlyOne(selectedPortIndex)
            Else
                ShowOnlyOne(-1)
            End If


        Catch ex As Exception
            TransferError(ex, Me.Name & ".UpdatePortView")
        End Try
    End Sub

    ''' <summary>
    ''' Points the shared VLAN controls at one zero-based port. Array-bound controls take portnum
    ''' and group-bound controls take portnum + 16, so port index 2 maps to group 18. Each property
    ''' is written only when it differs, and needsUpdate records whether any did, so reselecting the
    ''' same port skips the reset and reload below.
    ''' </summary>
    Private Sub FlipPortVLans(ByVal portnum As Integer)
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim needsUpdate As Boolean = False


            If clrQvMembers.valrevexGrpIndex <> portnum + 16 Then
                clrQvMembers.valrevexGrpIndex = portnum + 16
                needsUpdate = True
            End If

            If lblPvid.valrevexDpArrayIndex <> portnum Then
                lblPvid.valrevexDpArrayIndex = portnum
                needsUpdate = True
            End If

            If lblPortType.valrevexDpArrayIndex <> portnum Then
                lblPortType.valrevexDpArrayIndex = portnum
                needsUpdate = True
            End If

            If lblDefaultQvId.valrevexDpArrayIndex <> portnum Then
                lblDefaultQvId.valrevexDpArrayIndex = portnum
                needsUpdate = True
            End If

            If PortType.valrevexDpArrayIndex <> portnum Then
                PortType.valrevexDpArrayIndex = portnum
                needsUpdate = True
            End If

            If Pvid.valrevexDpArrayIndex <> portnum Then
                Pvid.valrevexDpArrayIndex = portnum
                needsUpdate = True
            End If

            If DefaultQvid.valrevexGrpIndex <> portnum + 16 Then
                DefaultQvid.valrevexGrpIndex = portnum + 16
                needsUpdate = True
            End If
            If DefaultQvid9.valrevexGrpIndex <> portnum + 16 Then
                DefaultQvid9.valrevexGrpIndex = portnum + 16
                needsUpdate = True
            End If

            If ValrevexGbeQvFilter1.dpArrayIndex <> portnum Then
                ValrevexGbeQvFilter1.dpArrayIndex = portnum
                needsUpdate = True
            End If

            ' On the older layout the static-member box follows the stored filter flag for this
            ' port, whether or not anything was rebound.
            If m_UnitOption < 2 AndAlso m_FirmwareVersion < 64 Then grbQVLanStaticMembers.Visible = QvFilter_En(portnum)

            ' Shows all eight membership views as disabled, then resets only the selected port's
            ' view if that view is enabled, and reloads the QVLAN page's collection. A port index
            ' above 7 resets no view but still reloads.
            If needsUpdate Then
                'Reset VLAN membership view
                QvLanMembers1.ShowDisabled()
                QvLanMembers2.ShowDisabled()
                QvLanMembers3.ShowDisabled()
                QvLanMembers4.ShowDisabled()
                QvLanMembers5.ShowDisabled()
                QvLanMembers6.ShowDisabled()
                QvLanMembers7.ShowDisabled()
                QvLanMembers8.ShowDisabled()

                'Reset VLAN membership view.
                Select Case portnum
                    Case 0
                        If QvLanMembers1.Enabled Then
                            QvLanMembers1.Reset()
                        End If
                    Case 1
                        If QvLanMembers2.Enabled Then
                            QvLanMembers2.Reset()
                        End If
                    Case 2
                        If QvLanMembers3.Enabled Then
                            QvLanMembers3.Reset()
                        End If
                    Case 3
                        If QvLanMembers4.Enabled Then
                            QvLanMembers4.Reset()
                        End If
                    Case 4
                        If QvLanMembers5.Enabled Then
                            QvLanMembers5.Reset()
                        End If
                    Case 5
                        If QvLanMembers6.Enabled Then
                            QvLanMembers6.Reset()
                        End If
                    Case 6
                        If QvLanMembers7.Enabled Then
                            QvLanMembers7.Reset()
                        End If
                    Case 7
                        If QvLanMembers8.Enabled Then
                            QvLanMembers8.Reset()
                        End If
                End Select
                ResetCollection(MainTabControl.TabPages.IndexOf(TabQvLans), False)

            End If


        Catch

        Finally
            ' Any exception above is dropped without a report. Finally restores the cursor whether
            ' or not the rebind finished.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Idx -1 hides all eight default-QVID controls. An index from 0 to 7 makes that one visible
    ''' and raises it, but leaves the others as they are, so a single visible control depends on an
    ''' earlier call with -1. Any other value changes nothing.
    ''' </summary>
    Private Sub ShowOnlyOne(ByVal Idx As Integer)
        Try
            If Idx = -1 Then
                DfltQvid1.Visible = False
                DfltQvid2.Visible = False
                DfltQvid3.Visible = False
                DfltQvid4.Visible = False
                DfltQvid5.Visible = False
                DfltQvid6.Visible = False
                DfltQvid7.Visible = False
                DfltQvid8.Visible = False
                Exit Sub
            End If

            Select Case Idx
                Case 0
                    DfltQvid1.Visible = True
                    DfltQvid1.BringToFront()
                Case 1
                    DfltQvid2.Visible = True
                    DfltQvid2.BringToFront()
                Case 2
                    DfltQvid3.Visible = True
                    DfltQvid3.BringToFront()
                Case 3
                    DfltQvid4.Visible = True
                    DfltQvid4.BringToFront()
                Case 4
                    DfltQvid5.Visible = True
                    DfltQvid5.BringToFront()
                Case 5
                    DfltQvid6.Visible = True
                    DfltQvid6.BringToFront()
                Case 6
                    DfltQvid7.Visible = True
                    DfltQvid7.BringToFront()
                Case 7
                    DfltQvid8.Visible = True
                    DfltQvid8.BringToFront()
            End Select

        Catch ex As Exception
            TransferError(ex, Me.Name & ".ShowOnlyOne")
        End Try
    End Sub

    ''' <summary>
    ''' Acts on the newer layout only. Here PortSelect3.SelectedPort is used one-based, so 1 to 8
    ''' map straight to QvLanMembers1 to 8. Any other value, including no selection, is ignored.
    ''' </summary>
    Private Sub Untagged_CheckChanged(ByVal Enabled As Boolean)
        Try
            If Unit Is Nothing Then Exit Sub

            If m_UnitOption > 1 OrElse m_FirmwareVersion > 63 Then
                Select Case PortSelect3.SelectedPort

                    Case 1
                        QvLanMembers1.AllowUntagged = Enabled
                    Case 2
                        QvLanMembers2.AllowUntagged = Enabled
                    Case 3
                        QvLanMembers3.AllowUntagged = Enabled
                    Case 4
                        QvLanMembers4.AllowUntagged = Enabled
                    Case 5
                        QvLanMembers5.AllowUntagged = Enabled
                    Case 6
                        QvLanMembers6.AllowUntagged = Enabled
                    Case 7
                        QvLanMembers7.AllowUntagged = Enabled
                    Case 8
                        QvLanMembers8.AllowUntagged = Enabled
                End Select
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".Untagged_CheckChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same one-based mapping as Untagged_CheckChanged, setting whether tagged membership
    ''' is allowed in the selected port's view.
    ''' </summary>
    Private Sub Tagged_CheckChanged(ByVal Enabled As Boolean)
        Try
            If Unit Is Nothing Then Exit Sub

            If m_UnitOption > 1 OrElse m_FirmwareVersion > 63 Then
                Select Case PortSelect3.SelectedPort

                    Case 1
                        QvLanMembers1.AllowTagged = Enabled
                    Case 2
                        QvLanMembers2.AllowTagged = Enabled
                    Case 3
                        QvLanMembers3.AllowTagged = Enabled
                    Case 4
                        QvLanMembers4.AllowTagged = Enabled
                    Case 5
                        QvLanMembers5.AllowTagged = Enabled
                    Case 6
                        QvLanMembers6.AllowTagged = Enabled
                    Case 7
                        QvLanMembers7.AllowTagged = Enabled
                    Case 8
                        QvLanMembers8.AllowTagged = Enabled
                End Select
            End If


        Catch ex As Exception
            TransferError(ex, Me.Name & ".Tagged_CheckChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Checks the new default QVID against the selected port's memberships and warns on a conflict.
    ''' The value itself is kept; only a message is shown.
    ''' </summary>
    Private Sub Default_Changed(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Unit Is Nothing Then Exit Sub

            ' Port 0 passes this guard but matches no case below, so bDuplicate stays False and no
            ' warning appears.
            If PortSelect3.SelectedPort < 0 Then Exit Sub

            ' Every sender wired to this handler must be a valrevexSpinBoxInt. Any other sender
            ' makes DirectCast throw, and the Catch below reports it through TransferError.
            Dim sb As valrevexSpinBoxInt = DirectCast(sender, valrevexSpinBoxInt)
            Dim bDuplicate As Boolean = False
            Select Case PortSelect3.SelectedPort
                Case 1
                    bDuplicate = QvLanMembers1.CheckDefault(CInt(sb.Value))
                Case 2
                    bDuplicate = QvLanMembers2.CheckDefault(CInt(sb.Value))
                Case 3
                    bDuplicate = QvLanMembers3.CheckDefault(CInt(sb.Value))
                Case 4
                    bDuplicate = QvLanMembers4.CheckDefault(CInt(sb.Value))
                Case 5
                    bDuplicate = QvLanMembers5.CheckDefault(CInt(sb.Value))
                Case 6
                    bDuplicate = QvLanMembers6.CheckDefault(CInt(sb.Value))
                Case 7
                    bDuplicate = QvLanMembers7.CheckDefault(CInt(sb.Value))
                Case 8
                    bDuplicate = QvLanMembers8.CheckDefault(CInt(sb.Value))
            End Select

            If bDuplicate Then
                Dim Msg As String = "Selected Default QVID conflicts with an existing QVLAN membership setting for this Ethernet port."
                MsgBox(Msg, MsgBoxStyle.OkOnly, "QVLAN warning - Duplicate QVIDs selected")
            End If

        Catch ex As Exception
            TransferError(ex, MyClass.Name & ".Default_Changed")
        End Try
    End Sub

#End Region              ' /* Event handlers */

#Region " Sub Classes "
    ''' <summary>
    ''' Idx is zero-based, while flipPort takes the one-based number. The stats-mode selector is
    ''' enabled only when the port is enabled and Idx is not 9, so Idx 9 always leaves it disabled.
    ''' </summary>
    Private Sub Port_SelectionChanged(ByVal Idx As Integer, ByVal Enable As Boolean)
        Try

            If Unit Is Nothing Then Exit Sub
            If Idx < 0 Then Exit Sub
            flipPort(Idx + 1)
            StatsMode.valrevexDisableText = Not (Enable AndAlso Idx <> 9)

        Catch ex As Exception
            TransferError(ex, Me.Name & ".Port_SelectionChanged")

        End Try

    End Sub

    ''' <summary>
    ''' Binds the statistics controls to a one-based port. grbPortSel.Tag keeps the zero-based
    ''' index, and both stats controls take group portnum + 24; for example, port 1 uses group 25.
    ''' </summary>
    Private Sub flipPort(ByVal portnum As Integer)

        Try
            Me.Cursor = Cursors.WaitCursor
            grbPortSel.Tag = portnum - 1
            grbFrameCounts.Enabled = True
            ValrevexGbeStats1.valrevexGrpIndex = (portnum + 24)
            clrCounters.valrevexGrpIndex = (portnum + 24)
            ' Counters are cleared before the page collection is reloaded. The tab index passed to
            ' ResetCollection is one lower on the newer layout than on the older one.
            ResetStats()
            If m_UnitOption < 2 AndAlso m_FirmwareVersion < 64 Then
                ResetCollection(MainTabControl.TabPages.IndexOf(TabPortStats), False)
            Else
                ResetCollection(MainTabControl.TabPages.IndexOf(TabPortStats) - 1, False)
            End If
        Catch
        Finally
            ' Exceptions above are dropped silently, unlike in ResetStats; the cursor is restored
            ' either way.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Reports failures through TransferError, so callers such as flipPort continue to the reload
    ''' even if clearing fails.
    ''' </summary>
    Private Sub ResetStats()
        Try
            ValrevexGbeStats1.Reset()
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ResetStats")
        End Try
    End Sub

    Private Sub Multi_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = "Click on an Ethernet port connector icon to select the statistics counters for that port. This has the same affect as selecting the radio-button for that port."
        Catch
        End Try
    End Sub

    Private Sub Multi_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Hit-tests a click on the connector picture in the sender's pixel coordinates. x 57 to 79
    ''' with y 61 to 83 selects port 9, and y 95 to 117 selects port 10, both without an enabled
    ''' check. The row at y 137 to 159 is split into columns starting at x 19, the first 11 pixels
    ''' wide and the rest 12, for ports 1 to 8, each taken only if PortEnabled reports it. For
    ''' example, a click at (45, 150) falls in 42 to 53 and selects port 3 when PortEnabled(2) is
    ''' True.
    ''' </summary>
    Private Sub Multi_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            Dim xR As Integer = e.X
            Dim yeR As Integer = e.Y

            If ((xR > 56) And (xR < 80)) And ((yeR > 60) And (yeR < 84)) Then
                PortSelect1.SelectedPort = 9

            ElseIf ((xR > 56) And (xR < 80)) And ((yeR > 94) And (yeR < 118)) Then

                PortSelect1.SelectedPort = 10

            ElseIf ((yeR > 136) And (yeR < 160)) Then

                If ((xR > 18) And (xR < 30)) Then
                    If PortSelect1.PortEnabled(0) Then PortSelect1.SelectedPort = 1
                ElseIf ((xR > 29) And (xR < 42)) Then
                    If PortSelect1.PortEnabled(1) Then PortSelect1.SelectedPort = 2
                ElseIf ((xR > 41) And (xR < 54)) Then
                    If PortSelect1.PortEnabled(2) Then PortSelect1.SelectedPort = 3
                ElseIf ((xR > 53) And (xR < 66)) Then
                    If PortSelect1.PortEnabled(3) Then PortSelect1.SelectedPort = 4
                ElseIf ((xR > 65) And (xR < 78)) Then
                    If PortSelect1.PortEnabled(4) Then PortSelect1.SelectedPort = 5
                ElseIf ((xR > 77) And (xR < 90)) Then
                    If PortSelect1.PortEnabled(5) Then PortSelect1.SelectedPort = 6
                ElseIf ((xR > 89) And (xR < 102)) Then
                    If PortSelect1.PortEnabled(6) Then PortSelect1.SelectedPort = 7
                ElseIf ((xR > 101) And (xR < 114)) Then
                    If PortSelect1.PortEnabled(7) Then PortSelect1.SelectedPort = 8
                End If

            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Multi_MouseDown")
        End Try
    End Sub

    ''' <summary>
    ''' "Input" maps to stats mode 1; any other text, including empty, maps to 2.
    ''' </summary>
    Private Sub StatsMode_Changed(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Unit Is Nothing Then Exit Sub
            If StatsMode.Text = "Input" Then
                ValrevexGbeStats1.StatsMode = 1
            Else
                ValrevexGbeStats1.StatsMode = 2
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".StatsMode_Changed")
        End Try
    End Sub

    ''' <summary>
    ''' Acts only when Index is the TDM group currently selected. grbTdmSel.Tag holds that group
    ''' one-based, so Tag 2 matches Index 1. The topology value's tag picks the sides: below 3 shows
    ''' both, 3 shows right only, 4 shows left only, and 5 or more shows neither. Each side is
    ''' written only when it differs.
    ''' </summary>
    Private Sub UpdatePassedView(ByVal Index As Integer)
        Try

            If Unit Is Nothing Then Exit Sub
            If Index = CInt(grbTdmSel.Tag) - 1 Then
                If alertTopology(Index) Is Nothing Then Exit Sub
                Dim showLeft As Boolean
                Dim showRight As Boolean

                Dim idx As Integer = alertTopology(Index).ValueTag(alertTopology(Index).Value)

                showLeft = idx < 3 Or idx = 4
                showRight = idx < 4

                If ValrevexGbeTraffPassed1.valrevexShowLeft <> showLeft Then ValrevexGbeTraffPassed1.valrevexShowLeft = showLeft
                If ValrevexGbeTraffPassed1.valrevexShowRight <> showRight Then ValrevexGbeTraffPassed1.valrevexShowRight = showRight
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".UpdatePassedView")
        End Try
    End Sub

    ''' <summary>
    ''' Reacts only when the selector becomes checked; an unchecked event does nothing. Selectors 1
    ''' to 4 call flipGrp1 with 36 to 39 and then store their one-based number in grbTdmSel.Tag.
    ''' While flipGrp1 runs, the Tag still holds the previously selected group, and UpdatePassedView
    ''' compares against it.
    ''' </summary>
    Private Sub TdmSel1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Unit Is Nothing Then Exit Sub

            If TdmSel1.Checked Then
                flipGrp1(36)
                grbTdmSel.Tag = 1
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".TdmSel1_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same pattern as TdmSel1, using group 37 and tag 2.
    ''' </summary>
    Private Sub TdmSel2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Unit Is Nothing Then Exit Sub
            If TdmSel2.Checked Then
                flipGrp1(37)
                grbTdmSel.Tag = 2
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".TdmSel2_CheckedChanged")
        End Try
    End Sub

    Private Sub TdmSel3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Unit Is Nothing Then Exit Sub
            If TdmSel3.Checked Then
                flipGrp1(38)
                grbTdmSel.Tag = 3
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".TdmSel3_CheckedChanged")
        End Try
    End Sub

    Private Sub TdmSel4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Unit Is Nothing Then Exit Sub
            If TdmSel4.Checked Then
                flipGrp1(39)
                grbTdmSel.Tag = 4
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".TdmSel4_CheckedChanged")
        End Try
    End Sub

#End Region
End Class
