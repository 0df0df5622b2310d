' Drives the unit screen's dependent controls from the unit's datapoints and alert values: it
' fills drop-down lists from a datapoint's allowed values, filtered by other selections; it
' switches the disable flags of the STS performance counters from value tags; and it adds or
' removes the backup configuration tab. Fields shared across the handlers (m_FlashVersion,
' m_BackupAllowed, m_AllowConfigTwo, m_StsTypeArray, m_SfpOption, m_SfpLongDistance) gate most
' decisions. Alert handlers store a new value and refresh only when it changed.
' UpdateStsStatusView calls StsPath_TextChanged directly, so the counter flags are recomputed
' after a stored type changes. Exceptions are either swallowed or passed to TransferError.
Option Strict On
Option Explicit On
Imports VALREVEX
Imports VALREVEX.Service
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Partial Public Class OC3cbw
    Inherits UnitBaseControl

    ''' <summary>
    ''' Maps a status string to label colours. "LOS", "Missing" and any unrecognised status all get
    ''' the default control colours, "Bad" gives yellow on red, and "Warning" gives red on cornsilk.
    ''' Any exception, such as one from a null label, is swallowed.
    ''' </summary>
    Private Sub UpdateFreqBackColor(ByVal status As String, ByVal freqLabel As valrevexLabel)
        Try
            Select Case status
                Case "LOS", "Missing"
                    freqLabel.BackColor = SystemColors.Control
                    freqLabel.ForeColor = Color.Black
                Case "Bad"
                    freqLabel.BackColor = Color.Red
                    freqLabel.ForeColor = Color.Yellow
                Case "Warning"
                    freqLabel.BackColor = Color.Cornsilk
                    freqLabel.ForeColor = Color.Red
                Case Else
                    freqLabel.BackColor = SystemColors.Control
                    freqLabel.ForeColor = Color.Black
            End Select

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the SsmInternal list each time it opens, using the value tag of the current
    ''' SyncType selection. valrevexGrpIndex is treated as one-based: it is reduced by one for
    ''' DatapointByName, and a value of zero or less returns without touching the list.
    ''' </summary>
    Private Sub SsmInternal_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles SsmInternal.DropDown
        If Unit Is Nothing Then Return


        Try
            If Me.SsmInternal.valrevexGrpIndex <= 0 Then Exit Sub

            Dim SyncType As Integer = Me.SyncType.ValueTag(Me.SyncType.Text)

            Dim dp As IDatapoint = Unit.DatapointByName(Me.SsmInternal.valrevexGrpIndex - 1, "SsmInternal")


            ' The list is cleared before the datapoint check. A missing datapoint therefore leaves
            ' it empty, as do SyncType tags 1 and 3 and any tag not listed.
            Me.SsmInternal.Items.Clear()

            If dp IsNot Nothing Then
                Dim allowedValue As Array = dp.AllowedValues
                Select Case SyncType
                    Case 1

                    ' Tag 2 offers entry 3, then each entry from index 4 on whose datapoint tag is
                    ' not 12. For example, with seven allowed values whose tags at 4, 5 and 6 are
                    ' 0, 12 and 1, the list is entries 3, 4 and 6.
                    Case 2
                        Dim DefaultTag As Integer = 0
                        Me.SsmInternal.Items.Add(allowedValue.GetValue(3))
                        For indx As Integer = 4 To allowedValue.Length - 1

                            DefaultTag = dp.ValueTag(Convert.ToString(allowedValue.GetValue(indx)))
                            If DefaultTag <> 12 Then Me.SsmInternal.Items.Add(allowedValue.GetValue(indx))
                        Next
                    Case 3


                    ' Tags 4, 5 and 6 each add one leading entry (index 0, 1 and 2 respectively)
                    ' followed by every entry from index 4 on, so index 3 appears only for tag 2.
                    ' Fewer than four allowed values makes GetValue throw, and the error goes to
                    ' TransferError.
                    Case 4
                        Me.SsmInternal.Items.Add(allowedValue.GetValue(0))
                        For indx As Integer = 4 To allowedValue.Length - 1
                            Me.SsmInternal.Items.Add(allowedValue.GetValue(indx))
                        Next
                    Case 5
                        Me.SsmInternal.Items.Add(allowedValue.GetValue(1))
                        For indx As Integer = 4 To allowedValue.Length - 1
                            Me.SsmInternal.Items.Add(allowedValue.GetValue(indx))
                        Next
                    Case 6
                        Me.SsmInternal.Items.Add(allowedValue.GetValue(2))
                        For indx As Integer = 4 To allowedValue.Length - 1
                            Me.SsmInternal.Items.Add(allowedValue.GetValue(indx))
                        Next

                End Select
            End If

        Catch ex As Exception

            TransferError(ex, "SsmInternal dropdown")

        End Try


    End Sub
    'Formats LoopbackMode Values
    'Arguments:  Source and EventArgs of type DropDown
    'Calls: Unit
    '       valrevexGrpIndex
    '       valrevexDpName
    '
    'Called By: RunTime
    '
    Private Sub LoopbackMode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoopbackMode.DropDown

        Try
            If Unit Is Nothing Then Return

            If Me.LoopbackMode.valrevexGrpIndex <= 0 Then Exit Sub
            ' An empty TimingSource leaves the previous list unchanged, because ValueTag needs a
            ' selected text.
            If Me.TimingSource.Text = "" Then Exit Sub

            Dim SysTimeTag As Integer = Me.TimingSource.ValueTag(Me.TimingSource.Text)
            ' A TimingSource tag of 3 limits the choices to allowed values whose tag is below 2.
            ' With tags 0, 1, 2 and 3, only the first two values are offered; any other timing tag
            ' offers all four.
            Dim Holdover As Boolean = SysTimeTag = 3
            Dim dp As IDatapoint = Unit.DatapointByName(Me.LoopbackMode.valrevexGrpIndex - 1, Me.LoopbackMode.valrevexDpName)

            If dp IsNot Nothing Then
                Dim allowedValue As Array = dp.AllowedValues
                Dim allowedTags As Array = dp.AllowedTags
                ' Unlike SsmInternal, the list is cleared only when both arrays exist, so a
                ' missing datapoint keeps the old items. The tag array is indexed by value
                ' position and must be at least as long as the value array.
                If allowedValue IsNot Nothing AndAlso allowedTags IsNot Nothing Then
                    Me.LoopbackMode.Items.Clear()
                    For index As Integer = 0 To allowedValue.Length - 1
                        If Holdover Then
                            If CType(allowedTags.GetValue(index), Integer) < 2 Then
                                Me.LoopbackMode.Items.Add(allowedValue.GetValue(index))
                            End If
                        Else
                            Me.LoopbackMode.Items.Add(allowedValue.GetValue(index))
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".LoopbackMode_DropDown")
        End Try

    End Sub
    ''' <summary>
    ''' Chooses the datapoint name behind SfpDistance. It is "LinkMode" only when the flash version
    ''' is above 1 and the SFP option is strictly between 0 and 255. For example, flash version 2
    ''' with option 255, or flash version 1 with any option, selects "LinkModeOld". With doReset,
    ''' the control is also reset and Init is called again with the base unit; without it, only the
    ''' name changes.
    ''' </summary>
    Private Sub UpdateLinkModeDp(Optional ByVal doReset As Boolean = False)
        Try
            If m_FlashVersion > 1 AndAlso (m_SfpOption > 0 And m_SfpOption < 255) Then
                Me.SfpDistance.valrevexDpName = "LinkMode"
            Else
                Me.SfpDistance.valrevexDpName = "LinkModeOld"
            End If

            If doReset Then
                With Me.SfpDistance
                    .Reset()
                    CType(Me.SfpDistance, valrevexCustomControl).Init(MyBase.Unit, Nothing)
                End With
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".UpdateLinkModeDp")
        End Try

    End Sub
    ''' <summary>
    ''' Only raises the paste flag; nothing in this file clears it.
    ''' </summary>
    Private Sub ActiveConfig_OnCbValuePasted(ByVal cb As valrevexComboBox) Handles ActiveConfig.OnCbValuePasted
        Try
            Me.m_ActiveConfigPasted = True
        Catch
            'not interested in error.
        End Try

    End Sub
    Private Sub SfpDistance_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SfpDistance.TextChanged

        Try
            If Me.SfpDistance.Text = "" Then Exit Sub

            Dim distanceTag As Integer = Me.SfpDistance.ValueTag(Me.SfpDistance.Text)
            ' The OEM case needs a distance tag of 6 and m_SfpLongDistance above 120. With tag 6
            ' and 121, the combo is hidden and lblSFP_OEM shown; with 120, the combo stays
            ' visible. Empty text returns early and leaves visibility as it was.
            Dim oem As Boolean = (distanceTag = 6) And (m_SfpLongDistance > 120)


            Me.SfpDistance.Visible = Not oem
            Me.lblSFP_OEM.Visible = oem


        Catch ex As Exception
            TransferError(ex, Me.Name & ".NmsMode_SelectedIndexChanged")
        End Try

    End Sub
    ''' <summary>
    ''' Index 0, 1 or 2 pairs ststype1..3 with Sts1Stat..Sts3Stat. The stat's disable flag is set
    ''' unless the type's tag is exactly 1. Empty text or any other index leaves the flag unchanged.
    ''' </summary>
    Private Sub CheckStsPortsToEnable(ByVal index As Integer)
        Try
            Select Case index
                Case 0
                    If Me.ststype1.Text = "" Then Exit Sub
                    Me.Sts1Stat.valrevexDisableText = Not (Me.ststype1.ValueTag(Me.ststype1.Text) = 1)
                Case 1
                    If Me.ststype2.Text = "" Then Exit Sub
                    Me.Sts2Stat.valrevexDisableText = Not (Me.ststype2.ValueTag(Me.ststype2.Text) = 1)
                Case 2
                    If Me.ststype3.Text = "" Then Exit Sub
                    Me.Sts3Stat.valrevexDisableText = Not (Me.ststype3.ValueTag(Me.ststype3.Text) = 1)

            End Select

        Catch

        End Try
    End Sub
    Private Sub StsType_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ststype1.TextChanged, ststype2.TextChanged, ststype3.TextChanged
        Try
            Dim StsTypeCtl As valrevexComboBox = CType(sender, valrevexComboBox)

            ' The combo's valrevexDpArrayIndex picks the port, so the three type combos must carry
            ' indices 0 to 2 in the same order as their numbers.
            CheckStsPortsToEnable(StsTypeCtl.valrevexDpArrayIndex)

        Catch ex As Exception
        End Try
    End Sub
    Private Sub StsLoopback_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts1Loopback.DropDown, Sts2Loopback.DropDown, Sts3Loopback.DropDown
        Try
            Dim SsmControl As valrevexComboBox = CType(sender, valrevexComboBox)
            ' The sender must be a valrevexComboBox; any other type throws, and that is ignored.
            If SsmControl.valrevexGrpIndex <= 0 Then Exit Sub

            ' Unit is not checked for Nothing here. A missing unit throws, and the Catch below
            ' swallows it, leaving the list untouched.
            Dim dp As IDatapoint = Unit.DatapointByName(SsmControl.valrevexGrpIndex - 1, SsmControl.valrevexDpName)

            Dim i As Integer
            If dp IsNot Nothing Then
                Dim allowedValues As Object() = dp.AllowedValues
                Dim allowedTags As Byte() = dp.AllowedTags

                SsmControl.Items.Clear()
                For i = 0 To UBound(allowedValues)
                    ' Entries with a tag below 2 are always offered; higher tags appear only when
                    ' Unit.IsLocal is true. With tags 0, 1 and 2, a remote unit lists two entries
                    ' and a local one lists three.
                    If allowedTags(i) < 2 Or Unit.IsLocal Then
                        SsmControl.Items.Add(CStr(allowedValues(i)))
                    End If
                Next
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Converts the alert value to Boolean and stores it at Index in m_StsTypeArray. The view is
    ''' refreshed only when the stored value changes and the tab at index 5 is selected. An Index
    ''' outside the array throws and is reported through TransferError.
    ''' </summary>
    Public Overloads Sub OnStsTypeChangedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Dim newState As Boolean

        Try
            newState = CBool(Value)
            If m_StsTypeArray(Index) <> newState Then
                m_StsTypeArray(Index) = newState
                If Me.MainTabControl.SelectedIndex = 5 Then
                    UpdateStsStatusView(Index)
                End If
            End If
        Catch ex As System.Exception
            Me.TransferError(ex, Me.Name & ".OnSlotAssignedAlert")
        End Try
    End Sub
    ''' <summary>
    ''' Copies the stored type flag onto the matching Sts label, then calls StsPath_TextChanged
    ''' directly, because the label text has not changed and its TextChanged event would not fire.
    ''' </summary>
    Private Sub UpdateStsStatusView(ByVal index As Integer)
        Try
            Select Case index

                Case 0
                    Me.Sts1.valrevexDisableText = Me.m_StsTypeArray(index)
                    StsPath_TextChanged(Me.Sts1, Nothing)
                Case 1
                    Me.Sts2.valrevexDisableText = Me.m_StsTypeArray(index)
                    StsPath_TextChanged(Me.Sts2, Nothing)
                Case 2
                    Me.Sts3.valrevexDisableText = Me.m_StsTypeArray(index)
                    StsPath_TextChanged(Me.Sts3, Nothing)
            End Select
        Catch

        End Try
    End Sub
    Private Sub StsPath_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts1.TextChanged, Sts2.TextChanged, Sts3.TextChanged
        Try
            Dim StsCtl As valrevexLabel = CType(sender, valrevexLabel)
            Dim disableBerCv As Boolean
            Dim disableFarEnd As Boolean
            ' A disabled path label disables every counter for that path, whatever its text.
            Dim disableState As Boolean = StsCtl.valrevexDisableText

            disableBerCv = disableState
            disableFarEnd = disableState

            ' For an enabled label with text, a path tag below 3 disables BER and CV, and a tag
            ' below 5 disables the far-end pair. Tag 3 leaves BER and CV enabled but disables
            ' far-end; tag 5 or more enables all four. An enabled label with empty text enables
            ' all four.
            If Not disableState AndAlso StsCtl.Text <> "" Then
                Dim StsPath As Integer = StsCtl.ValueTag(StsCtl.Text)
                disableBerCv = StsPath < 3
                disableFarEnd = StsPath < 5
            End If


            Select Case StsCtl.valrevexDpArrayIndex
                Case 0

                    Me.BerP1.valrevexDisableText = disableBerCv
                    Me.CvP1.valrevexDisableText = disableBerCv
                    Me.BerPfe1.valrevexDisableText = disableFarEnd
                    Me.CvPfe1.valrevexDisableText = disableFarEnd

                    ' ES and SES follow only the label's own disable flag, never the path tag.
                    Me.EsP1.valrevexDisableText = StsCtl.valrevexDisableText
                    Me.SesP1.valrevexDisableText = StsCtl.valrevexDisableText


                Case 1

                    Me.BerP2.valrevexDisableText = disableBerCv
                    Me.CvP2.valrevexDisableText = disableBerCv
                    Me.BerPfe2.valrevexDisableText = disableFarEnd
                    Me.CvPfe2.valrevexDisableText = disableFarEnd

                    Me.EsP2.valrevexDisableText = StsCtl.valrevexDisableText
                    Me.SesP2.valrevexDisableText = StsCtl.valrevexDisableText

                Case 2

                    Me.BerP3.valrevexDisableText = disableBerCv
                    Me.CvP3.valrevexDisableText = disableBerCv
                    Me.BerPfe3.valrevexDisableText = disableFarEnd
                    Me.CvPfe3.valrevexDisableText = disableFarEnd

                    Me.EsP3.valrevexDisableText = StsCtl.valrevexDisableText
                    Me.SesP3.valrevexDisableText = StsCtl.valrevexDisableText


            End Select
        Catch

        End Try

    End Sub


    ''' <summary>
    ''' A section tag below 5 disables both BerS and CvS: tag 4 disables them, tag 5 enables them.
    ''' Empty text leaves both unchanged.
    ''' </summary>
    Private Sub StsSection_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StsSection.TextChanged
        Try
            If Me.StsSection.Text <> "" Then
                Dim section As Short = Me.StsSection.ValueTag(Me.StsSection.Text)
                Me.BerS.valrevexDisableText = section < 5
                Me.CvS.valrevexDisableText = section < 5
            End If


        Catch
        End Try
    End Sub

    Private Sub StsLine_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StsLine.TextChanged

        Try
            If Me.StsLine.Text <> "" Then
                Dim structureLine As Short = Me.StsLine.ValueTag(Me.StsLine.Text)
                ' A line tag below 2 disables all four line counters together; empty text leaves
                ' them unchanged.
                Dim disable As Boolean = structureLine < 2
                Me.BerL.valrevexDisableText = disable
                Me.CvL.valrevexDisableText = disable
                Me.BerLfeL.valrevexDisableText = disable
                Me.CvLfeL.valrevexDisableText = disable
            End If


        Catch
        End Try
    End Sub
    ''' <summary>
    ''' A page count above 7 is taken to mean the backup tab is present. The page is removed and
    ''' collection 7 disabled while the SelectedIndexChanged handler is detached, so the removal
    ''' itself does not run it. The handler is attached again before the previous index is restored.
    ''' </summary>
    Private Sub RemoveBackupTab()
        Try
            If Me.MainTabControl.TabPages.Count > 7 Then

                Dim tabIndex As Integer = Me.MainTabControl.SelectedIndex
                RemoveHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged

                Me.MainTabControl.TabPages.Remove(Me.TabConfig)
                Me.SetCollectionEnblState(7, False)

                AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
                Me.MainTabControl.SelectedIndex = tabIndex
                ' If the removed tab at position 7 was the selected one, the first tab is selected
                ' instead.
                If tabIndex = 7 Then Me.MainTabControl.SelectedIndex = 0

            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & "RemoveBackupTab")
        End Try


    End Sub
    ''' <summary>
    ''' The backup tab is removed when backup is not allowed, when the flash version is 1 or lower,
    ''' or when config two is not allowed. Otherwise it is appended, with collection 7 enabled
    ''' first, but only when fewer than eight pages exist, so repeated calls do not add it twice.
    ''' </summary>
    Private Sub UpdateBackupConfigTab()
        Try
            If Not m_BackupAllowed Then
                RemoveBackupTab()
                Return
            End If

            If m_FlashVersion <= 1 Then
                RemoveBackupTab()
                Return
            End If

            If m_AllowConfigTwo = False Then
                RemoveBackupTab()
                Return
            End If

            If Me.MainTabControl.TabPages.Count < 8 Then
                Me.SetCollectionEnblState(7, True)
                Me.MainTabControl.TabPages.Add(Me.TabConfig)
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".UpdateBackupConfigTab")
        End Try
    End Sub

    Public Overloads Sub OnAllowConfigTwoAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Dim newState As Boolean

        Try
            ' When backup is not allowed, the alert is ignored entirely and m_AllowConfigTwo keeps
            ' its previous value.
            If Not m_BackupAllowed Then Exit Sub

            newState = CBool(Value)
            If m_AllowConfigTwo <> newState Then
                m_AllowConfigTwo = newState
                UpdateBackupConfigTab()
            End If
        Catch ex As System.Exception
            Me.TransferError(ex, Me.Name & ".OnAllowConfigTwoAlert")
        End Try
    End Sub
    ''' <summary>
    ''' Sets the backup tab caption to "Config " followed by the alert value; for example, a value
    ''' of 2 gives "Config 2". Nothing changes when backup is not allowed or the flash version is 1
    ''' or lower.
    ''' </summary>
    Private Sub OnActiveConfigChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Dim tabTxt As String

        Try
            If Me.m_BackupAllowed = False OrElse m_FlashVersion <= 1 Then Exit Sub
            If Me.TabConfig Is Nothing Then Exit Sub

            tabTxt = Convert.ToString(Value)
            Me.TabConfig.Text = "Config " & tabTxt

        Catch ex As System.Exception
            Me.TransferError(ex, Me.Name & ".OnActiveConfigChanged")
        End Try
    End Sub

    ''' <summary>
    ''' With a flash version above 1 and backup allowed, a checked box shows ActiveConfig and hides
    ''' ActiveConfigR, and an unchecked box does the reverse, each disable flag matching its
    ''' visibility. Otherwise ActiveConfigR is forced visible and disabled, and ActiveConfig is
    ''' hidden.
    ''' </summary>
    Private Sub AllowConfigTwo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim fwOk As Boolean
        Try

            fwOk = (m_FlashVersion > 1) And (m_BackupAllowed)

            If fwOk Then
                Me.ActiveConfigR.Visible = Not Me.AllowConfigTwo.Checked
                Me.ActiveConfigR.valrevexDisableText = Me.AllowConfigTwo.Checked
                Me.ActiveConfig.Visible = Me.AllowConfigTwo.Checked
                Me.ActiveConfig.valrevexDisableText = Not Me.AllowConfigTwo.Checked
            Else
                Me.ActiveConfigR.Visible = True
                Me.ActiveConfigR.valrevexDisableText = True

                Me.ActiveConfig.Visible = False
                Me.ActiveConfig.valrevexDisableText = True

                If Me.AllowConfigTwo.Checked Then
                    ' The handler is detached while the box is unchecked, so the change does not
                    ' re-enter this method.
                    RemoveHandler AllowConfigTwo.CheckedChanged, AddressOf AllowConfigTwo_CheckedChanged
                    Me.AllowConfigTwo.Checked = False
                    AddHandler AllowConfigTwo.CheckedChanged, AddressOf AllowConfigTwo_CheckedChanged
                End If

            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".AllowConfigTwo_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' The three EnabledChanged handlers below have empty bodies and change nothing.
    ''' </summary>
    Private Sub AllowConfigTwo_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllowConfigTwo.EnabledChanged
        Try

        Catch
        End Try

    End Sub

    Private Sub ActiveConfig_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActiveConfig.EnabledChanged
        Try

        Catch
        End Try

    End Sub

    Private Sub ActiveConfigR_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActiveConfigR.EnabledChanged
        Try

        Catch
        End Try

    End Sub
End Class
