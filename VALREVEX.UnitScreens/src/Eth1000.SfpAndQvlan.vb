' Drives the SFP status panel and the QVLAN/PVLAN tab of an eight-port screen. A port pick arrives
' in SelectPort3_PortChanged as a 0-based index. It chooses that port's member, PVLAN include and
' QV include controls and calls flipPortc to re-point the bound controls. It then copies 60 PVLAN
' include entries into four 15-slot grids and 25 QV entries into two ranges. Other handlers read
' PortSelect3.SelectedPort as 1..8, and flipPortc keeps the 0-based index in grbPortSel2.Tag.
' Unit.Version picks the layout in three bands: below 32, 32 to 63, and 64 and up.
' PortType_TextChanged then shows the group boxes that match the port mode text.
Imports System.Linq
Imports System.Windows.Forms
Imports ValrevexControls
Imports Defs
Partial Public Class Eth1000
    Inherits UnitBaseControl

    ''' <summary>
    ''' Shows either the SFP status group or the port config group for port pIndex, chosen by the
    ''' type text and then the status text from ValrevexGbeSfpStatus1. Every compare is exact after
    ''' ToUpper, with no trimming.
    ''' </summary>
    Private Sub DisplaySfp(ByVal pIndex As Integer)
        ' The enabled flag is pushed before the type check, so it updates even when no type is
        ' known yet.
        ValrevexSfpStatus1.PortEnabled = PortSelect2.PortEnabled(pIndex)

        ' With no type text the method leaves both groups and the missing/dead flags as they were.
        If ValrevexGbeSfpStatus1.SfpType(pIndex) Is Nothing Then Exit Sub

        ' Copper ports show port configuration in place of optical SFP status.
        If ValrevexGbeSfpStatus1.SfpType(pIndex).ToUpper = "CU" Then
            grbSfpStatus.Visible = False
            grbPortConfig.Visible = True

        ElseIf ValrevexGbeSfpStatus1.SfpType(pIndex).ToUpper = "DMI" Or ValrevexGbeSfpStatus1.SfpType(pIndex).ToUpper = " CU " Then

            'Deal With 'old/new style SFP with DMI
            grbSfpStatus.Visible = True
            grbPortConfig.Visible = False
            ' SfpStatus(pIndex) is not checked for Nothing here, so this branch needs a status
            ' string. For example, status "dead" sets SfpDead True and SfpMissing False.
            ValrevexSfpStatus1.SfpMissing = ValrevexGbeSfpStatus1.SfpStatus(pIndex).ToUpper = "MISSING"
            ValrevexSfpStatus1.SfpDead = ValrevexGbeSfpStatus1.SfpStatus(pIndex).ToUpper = "DEAD"

        ElseIf ValrevexGbeSfpStatus1.SfpType(pIndex).ToUpper = "SFP" Then

            ' A plain SFP is shown as present and working, whatever its status text says.
            grbSfpStatus.Visible = True
            grbPortConfig.Visible = False
            ValrevexSfpStatus1.SfpMissing = False
            ValrevexSfpStatus1.SfpDead = False

        ElseIf ValrevexGbeSfpStatus1.SfpStatus(pIndex).ToUpper = "MISSING" Or ValrevexGbeSfpStatus1.SfpStatus(pIndex).ToUpper = "DEAD" Then
            ' Reached only for type text other than CU, DMI, " CU " and SFP. A missing or dead
            ' status still brings up the SFP panel so that the fault flag is visible.
            grbSfpStatus.Visible = True
            grbPortConfig.Visible = False
            ValrevexSfpStatus1.SfpMissing = ValrevexGbeSfpStatus1.SfpStatus(pIndex).ToUpper = "MISSING"
            ValrevexSfpStatus1.SfpDead = ValrevexGbeSfpStatus1.SfpStatus(pIndex).ToUpper = "DEAD"

        Else
            ' Any other type and status combination hides both groups and clears the fault flags.
            grbSfpStatus.Visible = False
            grbPortConfig.Visible = False
            ValrevexSfpStatus1.SfpMissing = False
            ValrevexSfpStatus1.SfpDead = False

        End If


    End Sub

    ''' <summary>
    ''' Passes the firmware text on only when version display is on and the text is neither empty
    ''' nor the "-" placeholder.
    ''' </summary>
    Private Sub FwVersion5_TextChanged(sender As Object, e As EventArgs)
        If ShowVersionChange And FwVersion5.Text <> "" And FwVersion5.Text <> "-" Then
            FwVersion(FwVersion5.Text)
        End If

    End Sub
    ''' <summary>
    ''' Reloads the QVLAN view for PortSelect3.SelectedPort. It sets that port's member mode from
    ''' PortType.Text, then copies its PVLAN and QV include entries into the shared grids and
    ''' ranges.
    ''' </summary>
    Private Sub UpdateQvlanView()
        Dim rIdx As Integer
        Dim rinc As valrevexGbePvlanInclude
        Dim rq As valrevexGbeQvInclude
        With PortSelect3
            Select Case .SelectedPort
                Case 1
                    QvLanMembers1.PortMode = PortType.Text
                    rinc = PvlanInclude1
                    rq = QvInclude1
                Case 2
                    QvLanMembers2.PortMode = PortType.Text
                    rinc = PvlanInclude2
                    rq = QvInclude2
                Case 3
                    QvLanMembers3.PortMode = PortType.Text
                    rinc = PvlanInclude3
                    rq = QvInclude3

                Case 4
                    QvLanMembers4.PortMode = PortType.Text
                    rinc = PvlanInclude4
                    rq = QvInclude4
                Case 5
                    QvLanMembers5.PortMode = PortType.Text
                    rinc = PvlanInclude5
                    rq = QvInclude5
                Case 6
                    QvLanMembers6.PortMode = PortType.Text
                    rinc = PvlanInclude6
                    rq = QvInclude6
                Case 7
                    QvLanMembers7.PortMode = PortType.Text
                    rinc = PvlanInclude7
                    rq = QvInclude7
                Case 8
                    QvLanMembers8.PortMode = PortType.Text
                    rinc = PvlanInclude8
                    rq = QvInclude8
                ' Any SelectedPort outside 1..8 sets port 1's mode. The copy below still runs only
                ' when SelectedPort is above 0.
                Case Else
                    QvLanMembers1.PortMode = PortType.Text
                    rinc = PvlanInclude1
                    rq = QvInclude1
            End Select
            If .SelectedPort > 0 Then
                ' Splits 60 entries over four grids of 15, with each grid index shifted by its
                ' block start. For example, rIdx 37 sets PvlanMembers3.Include(7).
                For rIdx = 0 To 59
                    Select Case rIdx
                        Case Is < 15
                            PvlanMembers1.Include(rIdx) = rinc.Include(rIdx)
                        Case Is < 30
                            PvlanMembers2.Include(rIdx - 15) = rinc.Include(rIdx)
                        Case Is < 45
                            PvlanMembers3.Include(rIdx - 30) = rinc.Include(rIdx)
                        Case Else
                            PvlanMembers4.Include(rIdx - 45) = rinc.Include(rIdx)
                    End Select
                Next
                ' Entries 0..12 go to QvRange1. Entries 13..24 are passed to QvRange2 at the same
                ' index, not shifted like the PVLAN grids; for example, rIdx 20 sets
                ' QvRange2.Include(20).
                For rIdx = 0 To 24
                    Select Case rIdx
                        Case Is < 13
                            QvRange1.Include(rIdx) = rq.Include(rIdx)
                        Case Else
                            QvRange2.Include(rIdx) = rq.Include(rIdx)
                    End Select
                Next
            End If
        End With
    End Sub
    ''' <summary>
    ''' Pushes the unit firmware version, as an Integer, into every QVLAN, PVLAN and filter control,
    ''' then lays out the tab for the version band.
    ''' </summary>
    Private Sub QvlanTabConfigure()
        QvLanMembers1.FirmwareVersion = CInt(Unit.Version)
        QvLanMembers2.FirmwareVersion = CInt(Unit.Version)
        QvLanMembers3.FirmwareVersion = CInt(Unit.Version)
        QvLanMembers4.FirmwareVersion = CInt(Unit.Version)
        QvLanMembers5.FirmwareVersion = CInt(Unit.Version)
        QvLanMembers6.FirmwareVersion = CInt(Unit.Version)
        QvLanMembers7.FirmwareVersion = CInt(Unit.Version)
        QvLanMembers8.FirmwareVersion = CInt(Unit.Version)
        PvlanMembers1.Version = CInt(Unit.Version)
        PvlanMembers2.Version = CInt(Unit.Version)
        PvlanMembers3.Version = CInt(Unit.Version)
        PvlanMembers4.Version = CInt(Unit.Version)
        ValrevexGbeQvFilter1.FirmwareVersion = CInt(Unit.Version)
        ' Below 32 there is no tie mode and no port type choice. Only the single default QVID box
        ' and the static member group are shown, and Pvpanel is put back inside grbPvlanMembers.
        If Unit.Version < 32 Then
            SetTieMode(False)
            grbDefaultId.Visible = True
            grbDefaultId.BringToFront()
            DefaultQvid.Visible = True
            DefaultQvid9.Visible = False
            grbPortType.Visible = False

            grbQVLanStaticMembers.Visible = True
            grbQVLanStaticMembers.BringToFront()
            grbPvlanMembers.Visible = False
            TabControlQinQ.Visible = False
            Relocate(grbPvlanMembers)
            lblVlanNote1.Visible = False
            lblVlanNote.Visible = False

        ElseIf Unit.Version < 64 Then
            SetTieMode(True)
            grbDefaultId.Visible = True
            grbDefaultId.BringToFront()

            ' Exactly one of the two default QVID boxes is visible, chosen by whether filtering is
            ' enabled right now.
            DefaultQvid9.Visible = ValrevexGbeQvFilter1.rFilteringEnabledNow
            DefaultQvid.Visible = Not DefaultQvid9.Visible
            grbPortType.Visible = False

            grbQVLanStaticMembers.Visible = True
            grbQVLanStaticMembers.BringToFront()
            grbPvlanMembers.Visible = False
            TabControlQinQ.Visible = False
            Relocate(grbPvlanMembers)
            lblVlanNote1.Visible = False
            lblVlanNote.Visible = False
        Else

            ' From 64 up the port type group takes over. The member, PVLAN and QinQ groups are
            ' left as they are here, because PortType_TextChanged sets them from the chosen mode.
            SetTieMode(True)
            grbPortType.Visible = True
            grbPortType.BringToFront()
            grbDefaultId.Visible = False
            DefaultQvid.Visible = False
            DefaultQvid9.Visible = True
        End If

        ' Repaints at once so the layout switch shows before any later work.
        Me.Refresh()

    End Sub
    ''' <summary>
    ''' Applies the same tie mode to all eight per-port member controls.
    ''' </summary>
    Private Sub SetTieMode(ByVal state As Boolean)
        QvLanMembers1.TieMode = state
        QvLanMembers2.TieMode = state
        QvLanMembers3.TieMode = state
        QvLanMembers4.TieMode = state
        QvLanMembers5.TieMode = state
        QvLanMembers6.TieMode = state
        QvLanMembers7.TieMode = state
        QvLanMembers8.TieMode = state
    End Sub

    ''' <summary>
    ''' Clears the help line when the pointer moves over the static member group, and ignores any
    ''' error in doing so.
    ''' </summary>
    Private Sub grbQVLanStaticMembers_MouseMove(sender As Object, e As MouseEventArgs)
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Handles a port pick with Idx 0..7, where a negative Idx means no port and is ignored. It
    ''' sets default QVID visibility and re-points the bound controls through flipPortc, then loads
    ''' the port's include data.
    ''' </summary>
    Private Sub SelectPort3_PortChanged(Idx As Integer, Enabled As Boolean)
        If Idx < 0 Then Exit Sub
        Dim cIdx As Integer
        Dim cInc As valrevexGbePvlanInclude
        Dim cQInc As valrevexGbeQvInclude
        Dim cQvLM As valrevexGbeQvLanMembers


        Select Case Idx
            Case 0
                cQvLM = QvLanMembers1
                cInc = PvlanInclude1
                cQInc = QvInclude1
            Case 1
                cQvLM = QvLanMembers2
                cInc = PvlanInclude2
                cQInc = QvInclude2
            Case 2
                cQvLM = QvLanMembers3
                cInc = PvlanInclude3
                cQInc = QvInclude3
            Case 3
                cQvLM = QvLanMembers4
                cInc = PvlanInclude4
                cQInc = QvInclude4
            Case 4
                cQvLM = QvLanMembers5
                cInc = PvlanInclude5
                cQInc = QvInclude5
            Case 5
                cQvLM = QvLanMembers6
                cInc = PvlanInclude6
                cQInc = QvInclude6
            Case 6
                cQvLM = QvLanMembers7
                cInc = PvlanInclude7
                cQInc = QvInclude7
            Case 7
                cQvLM = QvLanMembers8
                cInc = PvlanInclude8
                cQInc = QvInclude8
            ' Indexes above 7 fall back to port 1's controls.
            Case Else
                cQvLM = QvLanMembers1
                cInc = PvlanInclude1
                cQInc = QvInclude1
        End Select
        ' Modes containing "Q-", such as Q-Access and Q-Trunk, show this port's default QVID box.
        ' QinP-Trunk does not contain "Q-", so like the P- modes it hides all of them.
        If PortType.Text.Contains("Q-") Then
            ShowOnlyOne(Idx)
        Else
            ShowOnlyOne(-1)
        End If
        ' flipPortc takes a 1-based port number, so Idx 0 becomes port 1.
        flipPortc(Idx + 1)
        cQvLM.PortMode = PortType.Text
        ' Each BringToFront puts its control on top of the ones before it, so the four PVLAN grids
        ' called last end up topmost. Changing this order changes which control covers which.
        cQInc.BringToFront()

        QvRange1.BringToFront()
        QvRange2.BringToFront()
        cQvLM.BringToFront()
        cInc.BringToFront()
        PvlanMembers1.BringToFront()
        PvlanMembers2.BringToFront()
        PvlanMembers3.BringToFront()
        PvlanMembers4.BringToFront()

        ' Same 60-entry split as in UpdateQvlanView, taken from the chosen port's PVLAN include
        ' control.
        For cIdx = 0 To 59
            Select Case cIdx
                Case Is < 15
                    PvlanMembers1.Include(cIdx) = cInc.Include(cIdx)
                Case Is < 30
                    PvlanMembers2.Include(cIdx - 15) = cInc.Include(cIdx)
                Case Is < 45
                    PvlanMembers3.Include(cIdx - 30) = cInc.Include(cIdx)
                Case Else
                    PvlanMembers4.Include(cIdx - 45) = cInc.Include(cIdx)
            End Select
        Next
        ' Same 25-entry split as UpdateQvlanView, with QvRange2 given unshifted indices 13..24.
        For cIdx = 0 To 24
            Select Case cIdx
                Case Is < 13
                    QvRange1.Include(cIdx) = cQInc.Include(cIdx)
                Case Else
                    QvRange2.Include(cIdx) = cQInc.Include(cIdx)
            End Select
        Next

    End Sub
    ''' <summary>
    ''' Re-points every bound control at port portnum (1..8) under a wait cursor, then clears stale
    ''' details. The Finally block puts the cursor back even if a step throws, and the empty Catch
    ''' drops the error.
    ''' </summary>
    Private Sub flipPortc(portnum As Integer)
        Try

            Me.Cursor = Cursors.WaitCursor
            ' The Tag keeps the 0-based port index that changeIdxc and QvFilter_En read.
            grbPortSel2.Tag = portnum - 1

            changeIdxc(grbQVLanStaticMembers, grbPortSel2.Tag)
            changeIdxc(grbPortType, grbPortSel2.Tag)

            ' Port 1 maps to group 16 and port 8 to group 23. This is the same number that
            ' changeIdxc gives clrQvMembers (0-based index plus 16).
            DefaultQvid.valrevexGrpIndex = portnum + 15  'There are '16' Groups
            DefaultQvid9.valrevexGrpIndex = portnum + 15
            QvRange1.valrevexGrpIndex = portnum + 15  'There are '16' Groups
            QvRange2.valrevexGrpIndex = portnum + 15
            ' The filter control takes a 0-based index, unlike the 1-based portnum.
            ValrevexGbeQvFilter1.dpArrayIndex = portnum - 1

            ' Called on all eight member controls, not only the selected one.
            QvLanMembers1.ShowDisabled()
            QvLanMembers2.ShowDisabled()
            QvLanMembers3.ShowDisabled()
            QvLanMembers4.ShowDisabled()
            QvLanMembers5.ShowDisabled()
            QvLanMembers6.ShowDisabled()
            QvLanMembers7.ShowDisabled()
            QvLanMembers8.ShowDisabled()

            ' Below 64 the static member group is shown only while filtering is on for this port.
            If Unit.Version < 64 Then grbQVLanStaticMembers.Visible = QvFilter_En(grbPortSel2.Tag)

            ResetDetailsc()


            ' Resets the data collection for the QVLAN tab, found by the tab's current position in
            ' MainTabControl.
            ResetCollection(MainTabControl.TabPages.IndexOf(TabQvLans), False)



        Catch
        Finally
            Me.Cursor = Cursors.Default
        End Try


    End Sub
    ''' <summary>
    ''' Sets the data array index on the direct children of mygrpbox; nested containers are not
    ''' visited. Only the four listed control types are touched, and the first matching TypeOf test
    ''' wins.
    ''' </summary>
    Private Sub changeIdxc(ByVal mygrpbox As Control, ByVal idx As Integer)
        Dim child As Control
        Dim lbl As valrevexLabel
        Dim hdr As valrevexHeader
        Dim combo As valrevexComboBox
        Dim chk As valrevexCheckBox

        Try
            For Each child In mygrpbox.Controls
                If TypeOf child Is valrevexLabel Then
                    lbl = DirectCast(child, valrevexLabel)
                    lbl.valrevexDpArrayIndex = idx
                ElseIf TypeOf child Is valrevexHeader Then
                    hdr = DirectCast(child, valrevexHeader)
                    hdr.valrevexDpArrayIndex = idx
                ElseIf TypeOf child Is valrevexComboBox Then
                    combo = DirectCast(child, valrevexComboBox)
                    combo.valrevexDpArrayIndex = idx
                ElseIf TypeOf child Is valrevexCheckBox Then
                    chk = DirectCast(child, valrevexCheckBox)
                    ' The clear-members checkbox is addressed by group number and not by array
                    ' index, so it gets idx + 16; for example, idx 2 gives group 18.
                    If chk Is clrQvMembers Then
                        chk.valrevexGrpIndex = idx + 16
                    Else
                        chk.valrevexDpArrayIndex = idx
                    End If
                End If
            Next

        Catch ex As Exception
            ' Errors are reported under this form's name and the method name, and the loop stops
            ' at the failing child.
            TransferError(ex, Me.Name & ".changeIdxc")
        End Try
    End Sub
    ''' <summary>
    ''' Resets only the selected port's member control, and only if it is enabled. A SelectedPort
    ''' outside 1..8 resets nothing.
    ''' </summary>
    Private Sub ResetDetailsc()

        With PortSelect3
            Select Case .SelectedPort
                Case 1
                    If QvLanMembers1.Enabled Then QvLanMembers1.Reset()
                Case 2
                    If QvLanMembers2.Enabled Then QvLanMembers2.Reset()
                Case 3
                    If QvLanMembers3.Enabled Then QvLanMembers3.Reset()
                Case 4
                    If QvLanMembers4.Enabled Then QvLanMembers4.Reset()
                Case 5
                    If QvLanMembers5.Enabled Then QvLanMembers5.Reset()
                Case 6
                    If QvLanMembers6.Enabled Then QvLanMembers6.Reset()
                Case 7
                    If QvLanMembers7.Enabled Then QvLanMembers7.Reset()
                Case 8
                    If QvLanMembers8.Enabled Then QvLanMembers8.Reset()
            End Select
        End With

    End Sub
    ''' <summary>
    ''' Changes the layout when filtering is switched. From version 64 up this does nothing.
    ''' </summary>
    Private Sub QvFilter_CheckedChanged(Enabled As Boolean)
        If Unit.Version < 32 Then
            grbQVLanStaticMembers.Visible = Enabled
            grbQVLanStaticMembers.BringToFront()
            clrQvMembers.valrevexDisableText = Not Enabled

        ElseIf Unit.Version < 64 Then

            ' With filtering on, the default QVID upper limit is 4000, and with it off the limit
            ' is 4063.
            If Enabled Then
                DefaultQvid9.valrevexDpMax = 4000
            Else
                DefaultQvid9.valrevexDpMax = 4063
            End If

            ' The two default QVID boxes stay mutually exclusive: DefaultQvid9 while filtering is
            ' on, DefaultQvid while it is off.
            grbDefaultId.Visible = Enabled
            DefaultQvid.Visible = Not Enabled
            DefaultQvid9.Visible = Enabled
            grbPvlanMembers.Visible = False
            TabControlQinQ.Visible = False
            grbQVLanStaticMembers.Visible = Enabled
            grbQVLanStaticMembers.BringToFront()
            clrQvMembers.valrevexDisableText = Not Enabled
        End If
    End Sub
    ''' <summary>
    ''' Sets the tab layout for the port mode text in the sender label, then reloads the selected
    ''' port's include data. Any error is reported as "PortType Changed".
    ''' </summary>
    Private Sub PortType_TextChanged(sender As Object, e As EventArgs)
        Try
            If sender Is Nothing Then Exit Sub
            If Unit Is Nothing Then Exit Sub

            Dim cIdx As Integer
            Dim tlabel As valrevexLabel
            Dim cPort As Integer
            Dim rInc As valrevexGbePvlanInclude
            Dim rq As valrevexGbeQvInclude
            Dim rQvLm As valrevexGbeQvLanMembers

            ' The sender must be a valrevexLabel. Any other type throws here, and TransferError
            ' reports it.
            tlabel = DirectCast(sender, valrevexLabel)
            cPort = PortSelect3.SelectedPort
            ' Below version 64 the method returns here, after the cast, so a sender of the wrong
            ' type is still reported on older units.
            If Unit.Version < 64 Then Exit Sub
            Select Case cPort
                Case 1
                    rQvLm = QvLanMembers1
                    rInc = PvlanInclude1
                    rq = QvInclude1
                Case 2
                    rQvLm = QvLanMembers2
                    rInc = PvlanInclude2
                    rq = QvInclude2
                Case 3
                    rQvLm = QvLanMembers3
                    rInc = PvlanInclude3
                    rq = QvInclude3
                Case 4
                    rQvLm = QvLanMembers4
                    rInc = PvlanInclude4
                    rq = QvInclude4
                Case 5
                    rQvLm = QvLanMembers5
                    rInc = PvlanInclude5
                    rq = QvInclude5
                Case 6
                    rQvLm = QvLanMembers6
                    rInc = PvlanInclude6
                    rq = QvInclude6
                Case 7
                    rQvLm = QvLanMembers7
                    rInc = PvlanInclude7
                    rq = QvInclude7
                Case 8
                    rQvLm = QvLanMembers8
                    rInc = PvlanInclude8
                    rq = QvInclude8
                ' A SelectedPort outside 1..8 uses port 1's controls for the copies below.
                Case Else
                    rQvLm = QvLanMembers1
                    rInc = PvlanInclude1
                    rq = QvInclude1
            End Select
            ' Saves the mode for the port at its 0-based filter index. With no port selected (0)
            ' nothing is saved, but the layout below is still applied.
            If cPort > 0 Then ValrevexGbeQvFilter1.PortMode(cPort - 1) = tlabel.Text
            Select Case tlabel.Text
                Case "P-Access"
                    grbPvlanMembers.Visible = False
                    grbQVLanStaticMembers.Visible = False
                    clrQvMembers.valrevexDisableText = True
                    TabControlQinQ.Visible = False
                    lblDfltQvid.Visible = False
                    ' Hides every per-port default QVID box.
                    ShowOnlyOne(-1)
                    pvidGroup.SendToBack()
                    lblVlanNote1.Visible = False
                    lblVlanNote.Visible = False

                Case "Q-Access"
                    grbQVLanStaticMembers.Visible = True
                    grbQVLanStaticMembers.BringToFront()
                    rQvLm.PortMode = tlabel.Text
                    clrQvMembers.valrevexDisableText = True
                    grbPvlanMembers.Visible = False
                    TabControlQinQ.Visible = False
                    lblDfltQvid.Visible = True
                    ' Shows the selected port's default QVID box. ShowOnlyOne does not hide the
                    ' others.
                    ShowOnlyOne(cPort - 1)
                    pvidGroup.SendToBack()
                    lblVlanNote1.Visible = False
                    lblVlanNote.Visible = False

                Case "P-Trunk"
                    grbPvlanMembers.Visible = True
                    grbPvlanMembers.BringToFront()
                    Relocate(grbPvlanMembers)
                    grbQVLanStaticMembers.Visible = False
                    clrQvMembers.valrevexDisableText = True
                    TabControlQinQ.Visible = False
                    lblDfltQvid.Visible = False
                    ShowOnlyOne(-1)
                    pvidGroup.BringToFront()
                    lblVlanNote1.Visible = True
                    lblVlanNote.Visible = True
                    ' The notes sit 12 pixels higher here than in the QinP-Trunk layout.
                    lblVlanNote1.Top = 508
                    lblVlanNote.Top = 528

                Case "Q-Trunk"
                    grbQVLanStaticMembers.Visible = True
                    clrQvMembers.valrevexDisableText = False
                    grbQVLanStaticMembers.BringToFront()
                    rQvLm.PortMode = tlabel.Text
                    grbPvlanMembers.Visible = False
                    TabControlQinQ.Visible = False
                    lblDfltQvid.Visible = True
                    ShowOnlyOne(cPort - 1)
                    pvidGroup.SendToBack()
                    lblVlanNote1.Visible = False
                    lblVlanNote.Visible = False

                Case "QinP-Trunk"
                    TabControlQinQ.Visible = True
                    TabControlQinQ.BringToFront()
                    grbPvlanMembers.Visible = False
                    ' Any control other than grbPvlanMembers makes Relocate move Pvpanel into
                    ' tabPvlans. This places the PVLAN panel inside the QinQ tabs.
                    Relocate(TabQvLans)
                    grbQVLanStaticMembers.Visible = False
                    clrQvMembers.valrevexDisableText = True
                    lblDfltQvid.Visible = False
                    ShowOnlyOne(-1)
                    pvidGroup.BringToFront()
                    ' Raises this port's QV include control and then the two QV ranges above it.
                    rq.BringToFront()
                    QvRange1.BringToFront()
                    QvRange2.BringToFront()
                    lblVlanNote1.Visible = True
                    lblVlanNote.Visible = True
                    lblVlanNote1.Top = 520
                    lblVlanNote.Top = 540

                Case Else
                    grbPvlanMembers.Visible = False
                    grbQVLanStaticMembers.Visible = False
                    clrQvMembers.valrevexDisableText = True
                    TabControlQinQ.Visible = False
                    lblDfltQvid.Visible = False
                    ShowOnlyOne(-1)
                    pvidGroup.SendToBack()
                    lblVlanNote1.Visible = False
                    lblVlanNote.Visible = False
            End Select
            ' Raised last, so the filtering group is on top in every mode.
            grbFiltering.BringToFront()


            ' The include data is reloaded in every mode, including those where the grids are
            ' hidden.
            For cIdx = 0 To 59
                Select Case cIdx
                    Case Is < 15
                        PvlanMembers1.Include(cIdx) = rInc.Include(cIdx)
                    Case Is < 30
                        PvlanMembers2.Include(cIdx - 15) = rInc.Include(cIdx)
                    Case Is < 45
                        PvlanMembers3.Include(cIdx - 30) = rInc.Include(cIdx)
                    Case Else
                        PvlanMembers4.Include(cIdx - 45) = rInc.Include(cIdx)
                End Select
            Next
            For cIdx = 0 To 24
                Select Case cIdx
                    Case Is < 13
                        QvRange1.Include(cIdx) = rq.Include(cIdx)
                    Case Else
                        QvRange2.Include(cIdx) = rq.Include(cIdx)
                End Select
            Next
            Me.Refresh()
        Catch ex As Exception
            TransferError(ex, "PortType Changed")
        End Try

    End Sub
    ''' <summary>
    ''' Moves the shared Pvpanel either into grbPvlanMembers or into tabPvlans, each with its own
    ''' offset. Adding a control to a new Controls collection takes it away from its old parent, and
    ''' the Contains check skips the add when it is already there.
    ''' </summary>
    Private Sub Relocate(myLocation As Control)
        If myLocation Is grbPvlanMembers Then
            If Not grbPvlanMembers.Controls.Contains(Pvpanel) Then grbPvlanMembers.Controls.Add(Pvpanel)  'This moves the control
            Pvpanel.Top = 16
            Pvpanel.Left = 8
        Else
            If Not tabPvlans.Controls.Contains(Pvpanel) Then tabPvlans.Controls.Add(Pvpanel)  'This moves the control
            Pvpanel.Top = 8
            Pvpanel.Left = 16
        End If
    End Sub
    ''' <summary>
    ''' An Idx of -1 hides all eight default QVID boxes. An Idx of 0..7 shows and raises one box
    ''' without hiding the rest, and any other value changes nothing.
    ''' </summary>
    Private Sub ShowOnlyOne(Idx As Integer)
        If Idx = -1 Then
            DfltQvid1.Visible = False
            DfltQvid2.Visible = False
            DfltQvid3.Visible = False
            DfltQvid4.Visible = False
            DfltQvid5.Visible = False
            DfltQvid6.Visible = False
            DfltQvid7.Visible = False
            DfltQvid8.Visible = False
        Else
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
        End If
    End Sub
    ''' <summary>
    ''' Ignored up to version 63. Otherwise it sets the untagged flag on the selected port only, and
    ''' does nothing for a SelectedPort outside 1..8.
    ''' </summary>
    Private Sub Untagged_CheckChanged(Enabled As Boolean)
        If Unit.Version <= 63 Then Exit Sub
        With PortSelect3
            Select Case .SelectedPort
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
        End With
    End Sub
    ''' <summary>
    ''' Works like Untagged_CheckChanged, but for the tagged flag.
    ''' </summary>
    Private Sub Tagged_CheckChanged(Enabled As Boolean)
        If Unit.Version <= 63 Then Exit Sub
        With PortSelect3
            Select Case .SelectedPort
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
        End With
    End Sub
    ''' <summary>
    ''' Updates one PVLAN include entry with the same 15-per-grid split. For example, idx 52 sets
    ''' PvlanMembers4.Include(7). There is no range check, so idx 60 or more reaches PvlanMembers4
    ''' at 15 or more.
    ''' </summary>
    Private Sub UpdatePvIncludes1(idx As Integer, Includeval As String)

        Dim cIdx As Integer = idx



        Select Case cIdx
            Case Is < 15
                PvlanMembers1.Include(cIdx) = Includeval
            Case Is < 30
                PvlanMembers2.Include(cIdx - 15) = Includeval
            Case Is < 45
                PvlanMembers3.Include(cIdx - 30) = Includeval
            Case Else
                PvlanMembers4.Include(cIdx - 45) = Includeval
        End Select


    End Sub
    ''' <summary>
    ''' Updates one QV include entry. For example, idx 5 sets QvRange1.Include(5), and idx 20 sets
    ''' QvRange2.Include(20) with no offset.
    ''' </summary>
    Private Sub UpdateQvIncludes1(idx As Integer, IncludeVal As String)

        Dim cIdx As Integer = idx

        Select Case cIdx
            Case Is < 13
                QvRange1.Include(cIdx) = IncludeVal
            Case Else
                QvRange2.Include(cIdx) = IncludeVal

        End Select


    End Sub
    ''' <summary>
    ''' Wired by its Handles clause to DfltQvid2 through DfltQvid5. It checks the new default
    ''' against the selected port's memberships; a port outside 1..8 is checked against port 1.
    ''' </summary>
    Private Sub Default_Changed(sender As Object, e As EventArgs) Handles DfltQvid2.ValueChanged, DfltQvid3.ValueChanged, DfltQvid4.ValueChanged, DfltQvid5.ValueChanged
        Dim rMsg As String
        ' The sender must be a valrevexSpinBoxInt. There is no error handling here, so another
        ' type throws.
        Dim tDefault As valrevexSpinBoxInt = DirectCast(sender, valrevexSpinBoxInt)
        Dim myQv As valrevexGbeQvLanMembers
        Select Case PortSelect3.SelectedPort
            Case 1
                myQv = QvLanMembers1
            Case 2
                myQv = QvLanMembers2
            Case 3
                myQv = QvLanMembers3
            Case 4
                myQv = QvLanMembers4
            Case 5
                myQv = QvLanMembers5
            Case 6
                myQv = QvLanMembers6
            Case 7
                myQv = QvLanMembers7
            Case 8
                myQv = QvLanMembers8
            Case Else
                myQv = QvLanMembers1
        End Select
        ' A True result from CheckDefault means a clash. The user is only warned, and the new
        ' value stays.
        If myQv.CheckDefault(CInt(tDefault.Value)) Then
            rMsg = "Selected Default QVID conflicts with an existing QVLAN membership setting for this Ethernet port."
            MsgBox(rMsg, , "QVLAN warning - Duplicate QVIDs selected")
        End If

    End Sub
    ''' <summary>
    ''' Explains the group setting on the help line while the pointer is over it. MouseLeave clears
    ''' it again.
    ''' </summary>
    Private Sub PvidGrp_MouseEnter(sender As Object, e As EventArgs)
        lblHelp.Text = "The D-PVLAN ID for this Ethernet port is set to 'Group'."
    End Sub
    Private Sub PvidGrp_MouseLeave(sender As Object, e As EventArgs)
        lblHelp.Text = ""

    End Sub
    ''' <summary>
    ''' Same rule as FwVersion5_TextChanged, for the sixth version field.
    ''' </summary>
    Private Sub FwVersion6_TextChanged(sender As Object, e As EventArgs)
        If ShowVersionChange And FwVersion6.Text <> "" And FwVersion6.Text <> "-" Then
            FwVersion(FwVersion6.Text)
        End If

    End Sub

    ''' <summary>
    ''' Re-points the screen at a picked port (0-based Idx, passed on 1-based). Index 9 is special:
    ''' enabling it flips to port 10 and disables the statistics mode text. Disabling it only
    ''' re-enables that text and does not flip.
    ''' </summary>
    Private Sub Port_SelectionChanged(ByVal Idx As Integer, ByVal Enable As Boolean)

        If Idx < 0 Then Exit Sub

        If Idx = 9 Then
            If Enable Then
                flipPort(Idx + 1)
                StatsMode.valrevexDisableText = True
            Else
                StatsMode.valrevexDisableText = False
            End If
        Else
            flipPort(Idx + 1)
        End If

    End Sub

End Class
