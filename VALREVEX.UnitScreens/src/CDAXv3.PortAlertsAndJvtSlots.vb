Imports Defs
Imports VALREVEX.GridColumn
Imports VALREVEX.valrevexControlBase
Imports VALREVEX.BaseClasses

Partial Public Class CDAXv3
    Inherits UnitBaseControl

#Region " TX/RX Tie Characteristics "
    Private Sub TieCable_TextChanged(sender As Object, e As EventArgs) Handles _
    TieRingS.TextChanged, TieNodeS.TextChanged, FarJvtS.TextChanged, FarSpeS.TextChanged, FarVtS.TextChanged, FarJifPortS.TextChanged, _
    TieRingR.TextChanged, TieNodeR.TextChanged, FarJvtR.TextChanged, FarSpeR.TextChanged, FarVtR.TextChanged, FarJifPortR.TextChanged, _
    TieRingQ.TextChanged, TieNodeQ.TextChanged, FarJvtQ.TextChanged, FarSpeQ.TextChanged, FarVtQ.TextChanged, FarJifPortQ.TextChanged, _
    TieRingP.TextChanged, TieNodeP.TextChanged, FarJvtP.TextChanged, FarSpeP.TextChanged, FarVtP.TextChanged, FarJifPortP.TextChanged, _
    TieCableS.TextChanged, TieCableR.TextChanged, TieCableQ.TextChanged, TieCableP.TextChanged

        Try
            Dim tControl As valrevexLabel = CType(sender, valrevexLabel)
            Dim bDisable As Boolean

            If tControl Is Nothing Then Exit Sub
            ' Empty text leaves the disable state as it was.
            If CType(tControl, Label).Text = "" Then Exit Sub

            ' The label's own flag follows the port format. For indexes 0 to 3 it is then
            ' overwritten by the group setting below.
            tControl.valrevexDisableText = Not m_PortFormat(tControl.valrevexDpArrayIndex) = XpMode.Tie

            bDisable = False
            If tControl.valrevexDisableText Then
                bDisable = True
            Else
                ' The group stays enabled only in Tie format and when this label's tag value is 2
                ' or more. All 24 labels share this handler, so the last label in a group to
                ' change text decides the whole group's state.
                bDisable = (tControl.ValueTag(CType(tControl, Label).Text) < 2)
            End If

            ' Indexes 0 to 3 select the S, R, Q and P label groups.
            Select Case tControl.valrevexDpArrayIndex

                Case 0  'this is index for QX#1 port
                    TieRingS.valrevexDisableText = bDisable
                    TieNodeS.valrevexDisableText = bDisable
                    FarJvtS.valrevexDisableText = bDisable
                    FarSpeS.valrevexDisableText = bDisable
                    FarVtS.valrevexDisableText = bDisable
                    FarJifPortS.valrevexDisableText = bDisable

                Case 1  'this is index for QX#2 port
                    TieRingR.valrevexDisableText = bDisable
                    TieNodeR.valrevexDisableText = bDisable
                    FarJvtR.valrevexDisableText = bDisable
                    FarSpeR.valrevexDisableText = bDisable
                    FarVtR.valrevexDisableText = bDisable
                    FarJifPortR.valrevexDisableText = bDisable

                Case 2  'this is index for NOX#1 port
                    TieRingQ.valrevexDisableText = bDisable
                    TieNodeQ.valrevexDisableText = bDisable
                    FarJvtQ.valrevexDisableText = bDisable
                    FarSpeQ.valrevexDisableText = bDisable
                    FarVtQ.valrevexDisableText = bDisable
                    FarJifPortQ.valrevexDisableText = bDisable

                Case 3  'this is index for NOX#2 port
                    TieRingP.valrevexDisableText = bDisable
                    TieNodeP.valrevexDisableText = bDisable
                    FarJvtP.valrevexDisableText = bDisable
                    FarSpeP.valrevexDisableText = bDisable
                    FarVtP.valrevexDisableText = bDisable
                    FarJifPortP.valrevexDisableText = bDisable

            End Select


        Catch ex As Exception
            TransferError(ex, Name & ".TieCable_TextChanged")
        End Try
    End Sub

#End Region

#Region " E1 Unprotected (Ring Normal), Ring Master (Linear Normal) and Reserved chan handling "
    ''' <summary>
    ''' Returns None for a missing port or channel and for any assigned channel. Reserved and AIS
    ''' arise only for ports 2 and 3 in E1 with UnProtected or RingNormalLinearMaster protection.
    ''' NMS is never returned here.
    ''' </summary>
    ''' <summary>Why a channel that no cross-connect uses cannot be picked (ChanReservedStatus).</summary>
    Public Enum ChannelReservedType
        None
        Reserved
        AIS
        NMS
    End Enum

    Public Function ChanReservedStatus(Port As Int32, Chan As Int32) As ChannelReservedType

        Dim PortChan As PortChannel
        Dim prt As DropPort = xConnectCols(Port).Port

        If prt Is Nothing Then Return ChannelReservedType.None

        PortChan = prt.Channel(Chan)
        If PortChan Is Nothing Then Return ChannelReservedType.None

        If PortChan.Assigned Then Return ChannelReservedType.None

        ' <Field Name="E1_v2"                        Type="Bit" Length="1" Offset="0 " Default="True "  />
        ' <Field Name="E1_Unprotected"               Type="Bit" Length="1" Offset="1 " Default="False " />
        ' <Field Name="E1_RingNormalLinearMaster"    Type="Bit" Length="1" Offset="2" Default="False " />

        If m_PdhMode = UnitPdhMode.E1 And (m_UnitE1Protection = UnitE1Protection.E1_RingNormal Or m_UnitE1Protection = UnitE1Protection.E1_RingMaster) Then
            Dim OtherE1 As PortChannel = Nothing

            If Port = 2 AndAlso Not (xConnectCols(PortID.Q).Port Is Nothing) Then
                OtherE1 = xConnectCols(PortID.Q).Port.Channel(Chan)
            End If

            If Port = 3 AndAlso Not (xConnectCols(PortID.P).Port Is Nothing) Then
                OtherE1 = xConnectCols(PortID.P).Port.Channel(Chan)
            End If

            ' This channel is free on port 2 or 3, but the partner E1 carries the same channel in
            ' Normal mode to port 1 or 2. ToPort is 1-based, so that means column 0 or 1. The
            ' channel is then held back for it, shown as AIS or Reserved.
            If (Port = 2 Or Port = 3) AndAlso Not (OtherE1 Is Nothing) AndAlso _
               OtherE1.Assigned AndAlso OtherE1.Mode = PortChannelMode.JifPort AndAlso (OtherE1.ToPort = 1 Or OtherE1.ToPort = 2) Then
                ' Port 2 reads the Q bitfield and port 3 reads the P bitfield, matching the
                ' partner lookup above.
                Dim BitField As UInt32 = CUInt(IIf(Port = 2, m_ChanAIS_Q, m_ChanAIS_P))

                'Tell the difference between true Reserved and AIS
                If ((BitField >> Chan) And 1UL) <> 0UL Then
                    Return ChannelReservedType.AIS
                Else
                    Return ChannelReservedType.Reserved
                End If
            End If


            ' In Ring Master only, a free non-PTM channel on port 3 is reserved when the same
            ' channel on the partner E1 is assigned as PTM.
            If Port = 3 AndAlso m_UnitE1Protection = UnitE1Protection.E1_RingMaster AndAlso _
              (PortChan.Mode <> PortChannelMode.PTM) AndAlso (PortChan.Assigned = False) AndAlso _
              (Not (OtherE1 Is Nothing) AndAlso OtherE1.Assigned AndAlso OtherE1.Mode = PortChannelMode.PTM) Then
                Return ChannelReservedType.Reserved
            End If

        End If

        Return ChannelReservedType.None

    End Function

    ''' <summary>
    ''' Returns Nothing for default rendering, otherwise a cell with optional text, color and edited
    ''' flag.
    ''' </summary>
    Public Function CrossConnectCellFormatOverride(Port As Int32, Chan As Int32) As GridColumn.CustomCell

        Dim PortChan As PortChannel
        Dim prt As DropPort = xConnectCols(Port).Port

        If prt Is Nothing Then Return Nothing

        PortChan = prt.Channel(Chan)
        If PortChan Is Nothing Then Return Nothing

        'This is in Unprotected or Ring Master modes only for E1.
        'It is for when you try to use port P, Q, and R.  If you try to use P, R_TX, and R_RX then
        'it is ok.   If only 2 ports are set as normal (not PTM) mode for the same chan then it is ok too.

        ' <Field Name="E1_v2"                        Type="Bit" Length="1" Offset="0 " Default="True "  />
        ' <Field Name="E1_Unprotected"               Type="Bit" Length="1" Offset="1 " Default="False " />
        ' <Field Name="E1_RingNormalLinearMaster"    Type="Bit" Length="1" Offset="2" Default="False " />

        Dim bPortEEdited As Boolean? = Nothing
        Dim OtherE1 As PortChannel

        If m_PdhMode = UnitPdhMode.E1 And (m_UnitE1Protection = UnitE1Protection.E1_RingNormal Or m_UnitE1Protection = UnitE1Protection.E1_RingMaster) AndAlso (Port = 2 Or Port = 3) Then
            Dim other As Integer = CType(IIf(Port = 2, 3, 2), Integer)

            If xConnectCols(other).Port IsNot Nothing Then
                OtherE1 = xConnectCols(other).Port.Channel(Chan)
            Else
                OtherE1 = Nothing
            End If

            ' A channel that is free on both P and Q is painted red with no text. This check comes
            ' before Loss and Reserved, so it wins over them.
            If (Not (PortPColumn.Port Is Nothing) And Not (PortQColumn.Port Is Nothing)) AndAlso _
                (Not (PortPColumn.Port.Channel(Chan).Assigned) And Not (PortQColumn.Port.Channel(Chan).Assigned)) Then
                Return New GridColumn.CustomCell(Nothing, GridColumn.CustomColors.Red, bPortEEdited)
            End If

            ' From here on, every returned cell carries the edited state of the partner's PTM
            ' channel, so a port 3 cell also shows edits made on that partner.
            If (m_UnitE1Protection = UnitE1Protection.E1_RingMaster) AndAlso (Port = 3) AndAlso Not (OtherE1 Is Nothing) AndAlso (OtherE1.Mode = PortChannelMode.PTM) Then
                bPortEEdited = OtherE1.Edited
            End If

            ' Loss is shown only on PTM channels, and it takes priority over Reserved and AIS.
            ' Port 2 uses m_LOS_Q and port 3 uses m_LOS_P, the same crossing as the AIS bits.
            If (PortChan.Mode = PortChannelMode.PTM) And ((Port = 2 And m_LOS_Q) Or (Port = 3 And m_LOS_P)) Then
                Return New GridColumn.CustomCell("Loss", GridColumn.CustomColors.Yellow, bPortEEdited)
            End If

        End If

        Select Case ChanReservedStatus(Port, Chan)

            Case ChannelReservedType.Reserved
                Return New GridColumn.CustomCell("Reserved", Nothing, bPortEEdited)

            Case ChannelReservedType.AIS
                Return New GridColumn.CustomCell("AIS", GridColumn.CustomColors.Yellow, bPortEEdited)

            Case ChannelReservedType.NMS
                Return New GridColumn.CustomCell("NMS", Nothing, bPortEEdited)


            Case Else

                ' A cell is still returned when only the edited flag is known, so the edited
                ' marker stays visible without text or color.
                If bPortEEdited.HasValue Then
                    Return New GridColumn.CustomCell(Nothing, Nothing, bPortEEdited)
                End If
                Return Nothing


        End Select


    End Function

    Public Sub ChanAISAlert(sender As valrevexAlert, Value As Object, Index As Integer)

        Dim sDpName As String
        Dim bRefresh As Boolean
        Dim NewVal As UInt32
        Dim oldbitfield As UInt32

        Try
            ' Convert.ToUInt32 throws on a negative or out-of-range value, and the handler then
            ' reports it.
            NewVal = Convert.ToUInt32(Value)
            bRefresh = False

            sDpName = sender.DatapointName

            If sDpName = "ChanAIS_Q" Then

                oldbitfield = m_ChanAIS_Q

                If (NewVal <> oldbitfield) Then
                    m_ChanAIS_Q = NewVal
                    bRefresh = True
                End If

            ElseIf sDpName = "ChanAIS_P" Then

                oldbitfield = m_ChanAIS_P

                If (NewVal <> oldbitfield) Then
                    m_ChanAIS_P = NewVal
                    bRefresh = True
                End If

            End If

            ' Redraws only when a bitfield changed, and only in the two protection modes where
            ' ChanReservedStatus reads these bits. Both columns are redrawn because each port
            ' reads the other's bitfield.
            If bRefresh And (m_UnitE1Protection = UnitE1Protection.E1_RingNormal Or m_UnitE1Protection = UnitE1Protection.E1_RingMaster) Then

                PortPColumn.UpdateColumn(True)
                PortQColumn.UpdateColumn(True)


            End If


        Catch ex As Exception
            TransferError(ex, Name & ".ChanAISAlert")
        End Try


    End Sub

#End Region


#Region " PDH & Timing Source Handling "
    Public Sub UnitSetupAlert(sender As valrevexAlert, Value As Object, Index As Integer) 'set m_UnitSetup
        Dim newValue As UInt32


        Try
            ' This is ignored unless the new E1 firmware is in use. m_UnitE1Protection is left
            ' unchanged.
            If Not UsingNewE1Firmware Then Exit Sub
            newValue = CType(Value, UInt32)

            m_UnitSetup = newValue

            ' Bit 0 selects E1 (1) or T1 (0). For example, a setup value of 5 gives E1.
            If (m_UnitSetup And 1UL) = 1UL Then
                m_PdhMode = UnitPdhMode.E1
            Else
                m_PdhMode = UnitPdhMode.T1
            End If

            ' All four T1 ports are refreshed, but only while tab 3 is shown.
            If MainTabControl.SelectedIndex = 3 Then
                For i = 0 To 3
                    UpdateT1Ports(i)
                Next
            End If

        Catch ex As Exception
            TransferError(ex, Name & ".UnitSetupAlert")
        End Try


    End Sub
    'this sub sets m_PdhMode and m_UnitE1Protection values and refreshes the visual interface with these values
    Public Sub PdhValueAlert(sender As valrevexAlert, Value As Object, Index As Integer)

        Dim sVal As String
        Dim sDpName As String

        'E1_v2 True            E1
        'E1_v2 False           T1
        'E1_Unprotected true   E1 Unprotected
        'E1_RingNormalLinearMaster = "Normal(true) Linear(false)" (on the PDH UI)

        Try
            sDpName = sender.DatapointName

            If sDpName <> comboPDH.valrevexDpName Then Exit Sub

            sVal = Value.ToString

            ' Both the raw E1_v2 values ("True"/"False") and the combo labels are accepted, and
            ' any other text clears both modes to None. "E1 Ring Normal" maps to UnProtected and
            ' "E1 Unprotected" maps to RingUnProtected. Only UnProtected and
            ' RingNormalLinearMaster take part in the reserved and AIS checks.
            Select Case sVal
                Case "True"
                    m_PdhMode = UnitPdhMode.E1
                    m_UnitE1Protection = UnitE1Protection.None

                Case "False"
                    m_PdhMode = UnitPdhMode.T1
                    m_UnitE1Protection = UnitE1Protection.None

                Case "E1"
                    m_PdhMode = UnitPdhMode.E1
                    m_UnitE1Protection = UnitE1Protection.None

                Case "T1"
                    m_PdhMode = UnitPdhMode.T1
                    m_UnitE1Protection = UnitE1Protection.None

                Case "E1 Unprotected"
                    m_PdhMode = UnitPdhMode.E1
                    m_UnitE1Protection = UnitE1Protection.E1_Unprotected

                Case "E1 Ring Master"
                    m_PdhMode = UnitPdhMode.E1
                    m_UnitE1Protection = UnitE1Protection.E1_RingMaster

                Case "E1 Ring Normal"
                    m_PdhMode = UnitPdhMode.E1
                    m_UnitE1Protection = UnitE1Protection.E1_RingNormal

                Case Else
                    m_PdhMode = UnitPdhMode.None
                    m_UnitE1Protection = UnitE1Protection.None

            End Select

            ' Timing and PDH are refreshed first, then only the view on the current tab: 3 T1
            ' ports (only the one at Index), 1 cross-connect, 2 DS0 channels.
            UpdateTimingAndPDH(False, False)

            Select Case MainTabControl.SelectedIndex

                Case 3
                    UpdateT1Ports(Index)

                Case 1
                    UpdateUnitModeForCrossConnect()

                Case 2
                    For Each cha As valrevexChTblCdax In DS0Channels
                        cha.UnitMode = m_PdhMode
                    Next

            End Select

        Catch ex As Exception
            TransferError(ex, Name & ".PdhValueAlert")
        End Try
    End Sub

    Public Sub UpdateUnitModeForCrossConnect()
        Try
            For Each col As valrevexCrossConnect In xConnectCols
                ' Disabled columns keep their previous mode. The row count is set only when at
                ' least one column is enabled.
                If col.Enabled Then
                    col.UnitMode = m_PdhMode
                    col.E1Protection = m_UnitE1Protection
                    ' The v2 firmware flag is set only in E1 mode.
                    col.CDAX_E1_v2_Firmware = UsingNewE1Firmware And (m_PdhMode = UnitPdhMode.E1)

                    If m_PdhMode = UnitPdhMode.E1 Then
                        ColumnChNums.NumberOfRows = NumOfRowsE1
                    Else
                        ColumnChNums.NumberOfRows = NumOfRowsT1
                    End If

                End If
            Next


        Catch ex As Exception
            TransferError(ex, Name & ".PdhValueAlert")
        End Try

    End Sub

    Public Sub TimingSourceAlert(sender As valrevexAlert, Value As Object, Index As Integer)
        Try
            Dim s As String = String.Empty
            ' A missing value is stored as an empty string.
            If Value IsNot Nothing Then
                s = Value.ToString
            End If
            m_TimingSource = s

        Catch ex As Exception
            TransferError(ex, Name & ".TimingSourceAlert")
        End Try

    End Sub

    Public Sub OnSlotsAssgndAlert(sender As valrevexAlert, Value As Object, Index As Integer)
        Try
            For Each col As valrevexCrossConnect In xConnectCols
                If col.Enabled Then
                    col.SlotsAssigned = CType(Value, Boolean)
                End If
            Next

        Catch ex As Exception
            TransferError(ex, Name & ".OnSlotsAssgndAlert")
        End Try

    End Sub

    Public Sub OnPRBSChanTestAlert(sender As valrevexAlert, Value As Object, Index As Integer)
        Try

            Dim sVal As String

            sVal = Value.ToString

            If (sVal Is Nothing) OrElse (sVal = "") Then
                xConnectCols(Index).PrbsTest = valrevexCrossConnect.PrbsTestModes.None
                Exit Sub
            End If

            Dim retVal As Integer = 0

            ' ValueTag maps the text to its tag. Tag 2 means all-test, 3 or 4 means DS0 test, and
            ' any other tag, unknown text included, means no test. Index must be a column index
            ' from 0 to 3.
            retVal = sender.ValueTag(sVal)

            Select Case retVal

                Case 2
                    xConnectCols(Index).PrbsTest = valrevexCrossConnect.PrbsTestModes.All

                Case 3, 4
                    xConnectCols(Index).PrbsTest = valrevexCrossConnect.PrbsTestModes.Channel

                Case Else
                    xConnectCols(Index).PrbsTest = valrevexCrossConnect.PrbsTestModes.None

            End Select


        Catch ex As Exception
            TransferError(ex, Name & ".OnSlotsAssgndAlert")
        End Try

    End Sub

#End Region

#Region " PTM handling "

    Private Sub PortModeChanged(port As Int32, ch As Int32, clear As Boolean)
        Try

            If (port < 0) Or (port >= 4) Then Exit Sub

            ' Here ch is a 0-based channel index, while PtmHelpChanged takes a 1-based ch.
            Dim PortChan As PortChannel = xConnectCols(port).Port.Channel(ch)

            '=========
            ' BUG in the CDAX module. The CDAX module does not handle the terminating
            ' ports well as it doesn't send a disable command to free the channel
            ' So, we are forced to do the checks here in UNS and loops.
            ' We don't want the crosscon class to not do its regular business,
            ' it should send the disable command for both sides.
            ' The crosscon class will try to disable chnnel on the first port (1)
            ' here we will do a loop and disable it wherever it is.
            '=========

            If clear Then
                ' Only for a Tie channel whose PtmTerminate is False: the linked channel is freed
                ' first, then this one.
                If (PortChan.Mode = PortChannelMode.PTM) AndAlso (Not PortChan.PtmTerminate) Then 'if we want to disable a terminating PTM chan
                    'it might have been put on a normal CH, from a tie ch, so hero-link/free that normal channel.
                    'this is for the HEROLINK Scenario
                    Dim thisPort As Integer
                    Dim thisChan As Integer
                    ' ToPort and ToChan are 1-based, so subtracting 1 gives column and channel
                    ' indexes. For example, ToPort 3 and ToChan 7 give column 2, channel 6. A zero
                    ' link gives -1 and is skipped by the range check below.
                    thisPort = PortChan.ToPort - 1 'the other terminating port
                    thisChan = PortChan.ToChan - 1 'the other terminating chan
                    'Now Clear the other ch from the same port if needed.  Which chan is it in its port?
                    If ((thisPort >= 0) And (thisPort < 4) And (thisChan >= 0)) Then xConnectCols(thisPort).UnassignChannel(thisChan)
                    'Now Clear this ch from the same port if needed.  Which chan is it in its port?
                    xConnectCols(port).UnassignChannel(ch)
                Else
                    'Means that the other ch is now set to like Syncro, etc..
                    'So just set this ch free.
                    xConnectCols(port).UnassignChannel(ch)
                End If
            Else 'if enabling.. done on enable-all or change of mode.. tie or other to ptm
                ' On enable, this channel is restored before its linked channel, the reverse of
                ' the clear order.
                xConnectCols(port).RestoreChannel(ch)
                'If the channel being set as Terminating Tie chan, then make sure that the other end actually reconnects.
                If (PortChan.Mode = PortChannelMode.PTM) AndAlso (Not PortChan.PtmTerminate) Then 'if we want to enable a terminating PTM chan
                    'it might have been put on a normal CH, from a tie ch, so hero-link/free that normal channel.
                    'this is for the HEROLINK Scenario
                    Dim thisPort As Integer
                    Dim thisChan As Integer
                    thisPort = PortChan.ToPort - 1 'the other terminating port
                    thisChan = PortChan.ToChan - 1 'the other terminating chan
                    'Now restore the other ch if needed.
                    If ((thisPort >= 0) And (thisPort < 4) And (thisChan >= 0)) Then xConnectCols(thisPort).RestoreChannel(thisChan)
                End If
            End If

        Catch ex As Exception
            TransferError(ex, Name & ".PortModeChanged")
        End Try
    End Sub

    Private Sub PtmHelpChanged(port As Int32, ch As Int32)
        Try

            If (port < 0) Or (port >= 4) Then Exit Sub

            Dim p As String = "Port " & valrevexCrossConnect.GetPortLetter(port) & ", Ch " & ch
            Dim X As PortChannel
            Dim XToPort As Integer
            Dim XToChan As Integer
            ' ch is 1-based here because it is printed in the help text, so the channel index is
            ' ch - 1.
            X = xConnectCols(port).Port.Channel(ch - 1)
            XToPort = 0
            XToChan = 0
            ' Port R, or a channel with neither PTM channel A nor B, leaves the help text as just
            ' "Port x, Ch n".
            If X.PtmChannel = PtmChannels.A Then
                Select Case port
                    Case PortID.S '0
                        p &= " is receiving data from Port P, Ch " & X.ToChan & " and sending data to Port Q, Ch " & X.ToChan & ". Used as a Channel " & X.PtmChannel.ToString & " for an intermediate Data-PTM unit."
                    Case PortID.P  '2
                        p &= " is receiving data from Port S, Ch " & X.ToChan & " and sending data to Port P, Ch " & ch & ". Used as a Channel " & X.PtmChannel.ToString & " for an intermediate Data-PTM unit."
                    Case PortID.Q '3
                        ' For Q on channel A and P on channel B, the far S channel is not stored
                        ' on this channel. It is read through the linked channel's ToChan, and an
                        ' out-of-range link prints Ch 0.
                        XToPort = X.ToPort - 1 'it might have already been terminated, so invert the original setting.
                        XToChan = X.ToChan - 1 'it might have already been terminated, so invert the original setting.
                        Dim X1 As PortChannel 'grab the other terminating chan
                        If ((XToPort >= 0) And (XToPort < 4) And (XToChan >= 0)) Then
                            X1 = xConnectCols(XToPort).Port.Channel(XToChan)
                            XToChan = X1.ToChan
                        Else
                            XToChan = 0
                        End If
                        p &= " is receiving data from Port Q, Ch " & X.ToChan & " and sending data to Port S, Ch " & XToChan & ". Used as a Channel " & X.PtmChannel.ToString & " for an intermediate Data-PTM unit."
                    Case PortID.R '1
                        'does nothing
                End Select
            ElseIf X.PtmChannel = PtmChannels.B Then
                Select Case port
                    Case PortID.S '0
                        p &= " is receiving data from Port Q, Ch " & X.ToChan & " and sending data to Port P, Ch " & X.ToChan & ". Used as a Channel " & X.PtmChannel.ToString & " for an intermediate Data-PTM unit."
                    Case PortID.P  '2
                        XToPort = X.ToPort - 1 'it might have already been terminated, so invert the original setting.
                        XToChan = X.ToChan - 1 'it might have already been terminated, so invert the original setting.
                        Dim X1 As PortChannel 'grab the other terminating chan
                        If ((XToPort >= 0) And (XToPort < 4) And (XToChan >= 0)) Then
                            X1 = xConnectCols(XToPort).Port.Channel(XToChan)
                            XToChan = X1.ToChan
                        Else
                            XToChan = 0
                        End If
                        p &= " is receiving data from Port P, Ch " & X.ToChan & " and sending data to Port S, Ch " & XToChan & ". Used as a Channel " & X.PtmChannel.ToString & " for an intermediate Data-PTM unit."
                    Case PortID.Q  '3
                        p &= " is receiving data from Port S, Ch " & X.ToChan & " and sending data to Port Q, Ch " & ch & ". Used as a Channel " & X.PtmChannel.ToString & " for an intermediate Data-PTM unit."
                    Case PortID.R  '1
                        'does nothing
                End Select
            End If
            '========================
            ' Display the info to the user
            lblHelp.Text = p

        Catch ex As Exception
            TransferError(ex, Name & ".PtmHelpChanged")
        End Try
    End Sub

#End Region

#Region " DS0 Assignement to 8XDS1 "

    Public Sub OnPortAssignedAlert(sender As valrevexAlert, Value As Object, Index As Integer)
        Try

            Dim newVal As Boolean

            newVal = CType(Value, Boolean)

            ' Refreshes only on a real change, and only while tab 2 is shown.
            If (m_AssignedPorts(Index) <> newVal) Then
                m_AssignedPorts(Index) = newVal

                If MainTabControl.SelectedIndex = 2 Then
                    RefreshDS0RadioButtons()
                End If
            End If


        Catch ex As Exception
            TransferError(ex, Name & ".OnPortAssignedAlert")
        End Try

    End Sub

    Public Sub T1TestModeAlert(sender As valrevexAlert, Value As Object, Index As Integer)
        Try
            Dim newVal As Boolean

            newVal = CType(Value, Boolean)

            ' Indexes 0 to 3 map to the S, R, Q and P test indicators. Other indexes are ignored.
            Select Case Index

                Case 0
                    XpTestS.Visible = newVal
                Case 1
                    XpTestR.Visible = newVal
                Case 2
                    XpTestQ.Visible = newVal
                Case 3
                    XpTestP.Visible = newVal
            End Select


        Catch ex As Exception
            TransferError(ex, Name & ".T1TestModeAlert")
        End Try

    End Sub

    Private Sub Jvt_CheckedChanged(sender As Object, e As EventArgs) Handles JvtPortP.CheckedChanged, JvtPortQ.CheckedChanged, JvtPortR.CheckedChanged, JvtPortS.CheckedChanged

        Dim k As Integer
        Dim myRadio As RadioButton

        Try

            If DS0PortRadioButtons Is Nothing Then Exit Sub

            ' CheckedChanged also fires on the button being unchecked, so the checked index is
            ' recomputed over all buttons. DS0Channels must run parallel to DS0PortRadioButtons.
            m_DS0PortCheckedIndex = -1

            For k = 0 To DS0PortRadioButtons.GetUpperBound(0)
                myRadio = DS0PortRadioButtons(k)
                DS0Channels(k).Visible = myRadio.Checked
                If myRadio.Checked Then
                    m_DS0PortCheckedIndex = k
                End If
            Next

            If m_DS0PortCheckedIndex < 0 Then
                SelectedCollectionIndex = 2
            Else
                ' With no port checked, collection 2 is used. Otherwise the port collections
                ' follow the tabs: with 5 tabs, port 1 gives 6.
                SelectedCollectionIndex = MainTabControl.TabCount + m_DS0PortCheckedIndex
            End If

        Catch ex As Exception
            TransferError(ex, Name & ".Jvt_CheckedChanged")
        End Try


    End Sub

    Private Sub RefreshDS0RadioButtons()
        Dim SelectNewControl As Boolean
        Dim k As Integer
        Dim myRadio As RadioButton
        Try
            SelectNewControl = True
            For k = 0 To DS0PortRadioButtons.GetUpperBound(0)
                myRadio = DS0PortRadioButtons(k)
                ' m_AssignedPorts must have an entry for every radio button.
                myRadio.Enabled = m_AssignedPorts(k) 'enable only on the ports that are assiged
                If myRadio.Checked Then
                    If myRadio.Enabled Then
                        SelectNewControl = False
                        m_DS0PortCheckedIndex = k
                    Else
                        myRadio.Checked = False
                    End If
                End If
            Next

            If SelectNewControl Then
                ' Setting Checked below raises Jvt_CheckedChanged, which sets
                ' m_DS0PortCheckedIndex again. If no button is enabled, the index stays -1.
                m_DS0PortCheckedIndex = -1
                For Each myRadio In DS0PortRadioButtons
                    If myRadio.Enabled Then
                        myRadio.Checked = True
                        Exit For
                    End If
                Next
            End If

            If MainTabControl.SelectedIndex = 2 Then
                If m_DS0PortCheckedIndex < 0 Then
                    SelectedCollectionIndex = 2
                Else
                    SelectedCollectionIndex = MainTabControl.TabCount + m_DS0PortCheckedIndex
                End If
            End If

        Catch ex As Exception
            TransferError(ex, Name & ".RefreshDS0RadioButtons")
        End Try


    End Sub

    Private Sub UpdateVTSlotsView(Index As Integer)
        Try

            If VTSlotRadioButtons(Index).Enabled AndAlso (m_AssignedVts(Index) > 0) Then
                ' For example, index 0 with 3 assigned gives "Slot 1 (" & CurrentVtOrTuLabel &
                ' "3)". A disabled slot or a zero count drops the number.
                VTSlotRadioButtons(Index).Text = "Slot " & (Index + 1) & " (" & CurrentVtOrTuLabel & m_AssignedVts(Index) & ")"
            Else
                VTSlotRadioButtons(Index).Text = "Slot " & (Index + 1) & " (" & CurrentVtOrTuLabel & ")"
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub JvtSlot1_CheckedChanged(sender As Object, e As EventArgs) Handles JvtSlot1.CheckedChanged
        Try
            ' CheckedChanged fires both for the slot being left and the one selected, so the table
            ' is refreshed on each change.
            RefreshJvtDataTable(JvtSlot1, 6)

        Catch ex As Exception
            TransferError(ex, Name & ".JvtSlot1_CheckedChanged")
        End Try
    End Sub

    Private Sub JvtSlot2_CheckedChanged(sender As Object, e As EventArgs) Handles JvtSlot2.CheckedChanged
        Try
            RefreshJvtDataTable(JvtSlot2, 7)

        Catch ex As Exception
            TransferError(ex, Name & ".JvtSlot2_CheckedChanged")
        End Try
    End Sub

    Private Sub JvtSlot3_CheckedChanged(sender As Object, e As EventArgs) Handles JvtSlot3.CheckedChanged
        Try
            RefreshJvtDataTable(JvtSlot3, 8)

        Catch ex As Exception
            TransferError(ex, Name & ".JvtSlot3_CheckedChanged")
        End Try
    End Sub

    Private Sub JvtSlot4_CheckedChanged(sender As Object, e As EventArgs) Handles JvtSlot4.CheckedChanged
        Try
            RefreshJvtDataTable(JvtSlot4, 9)

        Catch ex As Exception
            TransferError(ex, Name & ".JvtSlot4_CheckedChanged")
        End Try
    End Sub

    Private Sub JvtSlot5_CheckedChanged(sender As Object, e As EventArgs) Handles JvtSlot5.CheckedChanged
        Try
            RefreshJvtDataTable(JvtSlot5, 10)

        Catch ex As Exception
            TransferError(ex, Name & ".JvtSlot5_CheckedChanged")
        End Try
    End Sub

#End Region

End Class
