' Drives a unit screen that shows one unit's status. Assigning a unit sets up the loopback
' controls for its side and fills the left loopback list. Two alert handlers keep flags that set
' the colours of the received optic level field. TextChanged handlers grey out the error rate and
' count labels based on each status label's tag. The two alarm flags and the cached loopback
' arrays are shared, in fields, by the unit setter and the handlers.
Imports VALREVEX.Service.Extensions

Partial Public Class OC3
    Inherits UnitBaseControl

#Region " Overriden Properties "

    <CLSCompliant(False)> _
    Protected Overrides Property Unit() As Global.VALREVEX.Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal Value As Global.VALREVEX.Service.Data.IUnit)

            ' The alarm flags are cleared and the tabs hidden before the base unit is replaced.
            ' The Finally block shows the tabs again only for a non-null unit, so assigning
            ' Nothing leaves them hidden.
            Try
                lblUnitName.Text = "Unit loading..."
                MainTabControl.Visible = False
                m_OpticLevelAlarm = False
                m_OpticLevelFailAlarm = False
                MyBase.Unit = Value

                If Value Is Nothing Then Exit Property

                With Value
                    ' Side 1 shows only the right loopback control. Any other Side value shows
                    ' only the left one, and only the left one gets values loaded, filtered by
                    ' whether the unit is local.
                    LoopbackRight.Enabled = If(.Side = 1, True, False)
                    LoopbackRight.Visible = If(.Side = 1, True, False)
                    LoopbackLeft.Enabled = If(.Side = 1, False, True)
                    LoopbackLeft.Visible = If(.Side = 1, False, True)
                    If LoopbackLeft.Enabled = True Then LoadLoopbackValues(.IsLocal)
                End With
            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                MainTabControl.Visible = If(Value Is Nothing, False, True)
            End Try

        End Set
    End Property

    Protected Overrides ReadOnly Property CanConfigureBothSides() As Boolean
        Get
            ' Both sides can be configured only for a remote unit whose companion has a nonzero ID
            ' and the same Version. Options may differ only while the companion's Option is 3 or
            ' less. For example, unit Option 2 with companion Option 5 returns False, while
            ' companion Option 3 passes this check.
            If Unit Is Nothing Then Return False
            If Unit.IsLocal Then Return False
            If UnitCompanion Is Nothing Then Return False
            If UnitCompanion.ID = 0 Then Return False
            If Unit.Option <> UnitCompanion.Option AndAlso UnitCompanion.Option > 3 Then Return False
            If Unit.Version <> UnitCompanion.Version Then Return False

            Return True
        End Get
    End Property

#End Region

#Region " Form Control "

    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Unit Is Nothing Then Return

            Dim index As Integer = MainTabControl.SelectedIndex
            ' The page is hidden while SelectedCollectionIndex changes and then shown again. The
            ' optic level colour is refreshed only when the first tab is selected.
            Cursor = Cursors.WaitCursor

            With MainTabControl.TabPages(index)
                .Visible = False
                SelectedCollectionIndex = index
                If index = 0 Then UpdateOpticLevelReceivedBackColor()
                .Visible = True
            End With

            Cursor = Cursors.Default

        Catch ex As Exception
            TransferError(ex, "MainTab Changed")
        End Try
    End Sub

    Public Sub OnOpticLevelAlarmAlert(ByVal sender As valrevexObjects.valrevexAlert, ByVal Value As Object, ByVal Index As Integer)

        Try
            ' A Value that CBool cannot convert throws and goes to TransferError, leaving the flag
            ' unchanged. The field is recoloured only when the state changes while the first tab
            ' is showing. Otherwise the colour is applied when that tab is next selected or its
            ' text changes.
            Dim state As Boolean = CBool(Value)
            If m_OpticLevelAlarm <> state Then
                m_OpticLevelAlarm = state
                If MainTabControl.SelectedIndex = 0 Then UpdateOpticLevelReceivedBackColor()
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name + ".OnSlotAssignedAlert")
        End Try

    End Sub

    Public Sub OnOpticLevelFailAlert(ByVal sender As valrevexObjects.valrevexAlert, ByVal Value As Object, ByVal Index As Integer)

        Try
            ' Same flow as the level alarm, but for the fail flag, which takes precedence when
            ' colours are chosen.
            Dim state As Boolean = CBool(Value)
            If m_OpticLevelFailAlarm <> state Then
                m_OpticLevelFailAlarm = state
                If MainTabControl.SelectedIndex = 0 Then UpdateOpticLevelReceivedBackColor()
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name + ".OnSlotAssignedAlert")
        End Try

    End Sub

    ''' <summary>
    ''' The fail alarm wins: yellow text on red. Otherwise the text is black on orange for the level
    ''' alarm, or on the normal control colour when neither alarm is set. Both flags set gives red.
    ''' </summary>
    Private Sub UpdateOpticLevelReceivedBackColor()
        Try
            If m_OpticLevelFailAlarm Then
                OpticRcvLevel.BackColor = Color.Red
                OpticRcvLevel.ForeColor = Color.Yellow
            Else
                OpticRcvLevel.ForeColor = Color.Black
                If m_OpticLevelAlarm Then
                    OpticRcvLevel.BackColor = Color.Orange
                Else
                    OpticRcvLevel.BackColor = SystemColors.Control
                End If
            End If
        Catch
            OpticRcvLevel.BackColor = SystemColors.Control
            OpticRcvLevel.ForeColor = Color.Black
        End Try
    End Sub

    ''' <summary>
    ''' Reapplies the alarm colours each time the displayed level text changes.
    ''' </summary>
    Private Sub OpticRcvLevel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpticRcvLevel.TextChanged
        UpdateOpticLevelReceivedBackColor()
    End Sub

    Private Sub SectionStatus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SectionStatus.TextChanged
        Try
            If Unit Is Nothing Then Return

            If SectionStatus.Text <> "" Then
                ' A tag of 3 greys out both B1 labels, and any other tag enables them. Empty
                ' status text leaves them as they were.
                Dim tagSectionStatus As Integer = SectionStatus.ValueTag(SectionStatus.Text)
                B1Ber.valrevexDisableText = (tagSectionStatus = 3)
                B1Count.valrevexDisableText = (tagSectionStatus = 3)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handles both LineStatus and B2Ber because the result depends on both. For example, tag 2
    ''' with B2Ber "1E-6" enables the FEBE labels, while tag 4, or B2Ber text starting with "&gt;",
    ''' disables them.
    ''' </summary>
    Private Sub StsStatus_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LineStatus.TextChanged, B2Ber.TextChanged
        Try
            If Unit Is Nothing Then Return

            If LineStatus.Text <> "" Then
                Dim tagLineStatus As Integer = LineStatus.ValueTag(LineStatus.Text)
                B2FebeBer.valrevexDisableText = If(tagLineStatus <> 4 AndAlso Not B2Ber.Text.StartsWith(">"), False, True)
                B2FebeCount.valrevexDisableText = If(tagLineStatus <> 4 AndAlso Not B2Ber.Text.StartsWith(">"), False, True)
            End If
        Catch
        End Try
    End Sub

    Private Sub StsPath_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts1Status.TextChanged, Sts2Status.TextChanged, Sts3Status.TextChanged, B3Sts1Ber.TextChanged, B3Sts2Ber.TextChanged, B3Sts3Ber.TextChanged
        Try
            If Unit Is Nothing Then Return

            Dim label As valrevexLabel = sender
            Dim disableLine As Boolean = False
            Dim disablePath As Boolean = False

            ' The sender must be a valrevexLabel. Array indexes 0 to 2 select STS 1 to 3, and other
            ' indexes change nothing.
            Select Case label.valrevexDpArrayIndex
                ' A tag below 3 disables the BER, count and FEBE labels. Tag 4 disables only the
                ' FEBE labels. Other tags leave everything enabled unless the path BER text starts
                ' with ">", which disables FEBE. Empty status text keeps both flags False. For
                ' example, tag 1 disables all four labels, and tag 4 disables two.
                Case 0
                    If Sts1Status.Text <> "" Then
                        Dim tagSectionStatus As Integer = Sts1Status.ValueTag(Sts1Status.Text)
                        disableLine = (tagSectionStatus < 3)
                        disablePath = (disableLine Or tagSectionStatus = 4)
                    End If
                    B3Sts1Ber.valrevexDisableText = disableLine
                    B3Sts1Count.valrevexDisableText = disableLine
                    B3Sts1FebeBer.valrevexDisableText = If(Not disablePath AndAlso Not B3Sts1Ber.Text.StartsWith(">"), False, True)
                    B3Sts1FebeCount.valrevexDisableText = If(Not disablePath AndAlso Not B3Sts1Ber.Text.StartsWith(">"), False, True)

                Case 1
                    If Sts2Status.Text <> "" Then
                        Dim tagSectionStatus As Integer = Sts2Status.ValueTag(Sts2Status.Text)
                        disableLine = (tagSectionStatus < 3)
                        disablePath = (disableLine Or tagSectionStatus = 4)
                    End If
                    B3Sts2Ber.valrevexDisableText = disableLine
                    B3Sts2Count.valrevexDisableText = disableLine
                    B3Sts2FebeBer.valrevexDisableText = If(Not disablePath AndAlso Not B3Sts2Ber.Text.StartsWith(">"), False, True)
                    B3Sts2FebeCount.valrevexDisableText = If(Not disablePath AndAlso Not B3Sts2Ber.Text.StartsWith(">"), False, True)

                Case 2
                    If Sts3Status.Text <> "" Then
                        Dim tagSectionStatus As Integer = Sts3Status.ValueTag(Sts3Status.Text)
                        disableLine = (tagSectionStatus < 3)
                        disablePath = (disableLine Or tagSectionStatus = 4)
                    End If
                    B3Sts3Ber.valrevexDisableText = disableLine
                    B3Sts3Count.valrevexDisableText = disableLine
                    B3Sts3FebeBer.valrevexDisableText = If(Not disablePath AndAlso Not B3Sts3Ber.Text.StartsWith(">"), False, True)
                    B3Sts3FebeCount.valrevexDisableText = If(Not disablePath AndAlso Not B3Sts3Ber.Text.StartsWith(">"), False, True)

            End Select
        Catch
        End Try
    End Sub

#End Region

#Region " Class Specific "

    ''' <summary>
    ''' Allowed values and tags are fetched once and kept in fields. Later calls reuse them while
    ''' the value array is non-empty, even after the unit changes.
    ''' </summary>
    Private Sub LoadLoopbackValues(ByVal local As Boolean)

        Try
            If Unit Is Nothing Then Return

            If ((m_LoopbackArray Is Nothing) OrElse (m_LoopbackArray.Length <= 0)) Then
                ' The datapoint group index is taken as one less than the control's
                ' valrevexGrpIndex.
                Dim dp As Global.VALREVEX.Service.Data.IDatapoint = Unit.DatapointByName(LoopbackLeft.valrevexGrpIndex - 1, LoopbackLeft.valrevexDpName)
                If dp IsNot Nothing Then
                    ' The tag array is indexed by position in the value array, so it must be at
                    ' least as long.
                    m_LoopbackTagArray = dp.AllowedTags
                    m_LoopbackArray = dp.AllowedValues
                End If
            End If

            ' If no datapoint or no allowed values are found, the existing list items are left
            ' untouched.
            If ((m_LoopbackArray Is Nothing) OrElse (m_LoopbackArray.Length <= 0)) Then Return

            LoopbackLeft.Items.Clear()

            For index As Integer = 0 To m_LoopbackArray.Length - 1
                ' Tags 1 and 3 are always listed, tags 2 and 4 only for local units, and other
                ' tags are skipped. For example, tags {1, 2, 5} give one item for a remote unit
                ' and two for a local one.
                Select Case m_LoopbackTagArray(index)
                    Case 1, 3
                        LoopbackLeft.Items.Add(m_LoopbackArray(index))
                    Case 2, 4
                        If local Then LoopbackLeft.Items.Add(m_LoopbackArray(index))
                End Select
            Next index

        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".LoadLoopbackValues")
        End Try
    End Sub

#End Region

End Class
