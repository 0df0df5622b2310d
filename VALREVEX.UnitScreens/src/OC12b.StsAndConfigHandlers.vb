' Keeps a unit screen's status displays and enable/disable states in step with incoming alerts and
' with what the user selects. Alert handlers receive a value and an index. Each one compares the
' value with a cached field, stores any change, and refreshes only the view on the tab that is
' currently selected (index 0, 2, 5 or 7). TextChanged handlers turn a control's selected text
' into a value tag through ValueTag and set valrevexDisableText on the performance counters that
' depend on it. The backup configuration page is added to or removed from MainTabControl according
' to m_BackupAllowed and m_AllowConfigTwo. Hover help text comes from GetHelpDesc, which reads the
' allowed-value description of a datapoint.
Imports ValrevexControls
Imports ValrevexObjects
Imports Defs
Imports VALREVEX.Service
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Partial Public Class OC12b
    Inherits UnitBaseControl


#Region " Compound Freuency Status "
    ''' <summary>
    ''' Called by the system whenever the OnCompFreq alert signal is received
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="Value"></param>
    ''' <param name="Index"></param>
    ''' <remarks></remarks>
    Public Sub OnCompFreqChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        ' Value arrives as Object and is converted implicitly to String; if the conversion fails,
        ' the exception is reported through TransferError.
        Try
            Dim tmp As String = Value
            ' Only a changed status does any work, so a repeated identical alert is ignored. The
            ' cached field is updated even when tab 0 is not showing.
            If m_CompFreqStatus <> tmp Then
                m_CompFreqStatus = tmp
                ' The line-frequency backcolor is repainted only while tab 0 is selected; on any
                ' other tab only the cached status changes.
                If MainTabControl.SelectedIndex = 0 Then
                    UpdateLineFreqBackColor(m_CompFreqStatus, CompOffset) ' updates the backcolor of the lineFreq cb values if necessary
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnCompFreqStatus")
        End Try
    End Sub
#End Region

#Region "HelpRequest"

    ''' <summary>
    ''' Returns the appropriate help description for the Ssm Internal Tx
    ''' </summary>
    ''' <param name="dpName">name of the datapoint</param>
    ''' <param name="grpIndex">groupIndex </param>
    ''' <param name="dpArrayIndex"></param>
    ''' <returns>String containing the help message</returns>
    ''' <remarks></remarks>
    Private Function GetHelpDesc(ByVal dpName As String, ByVal grpIndex As Integer, ByVal dpArrayIndex As Integer) As String
        ' The group index of a control counts from 1, and the unit's datapoint groups count from
        ' 0, so grpIndex 1 reads group 0. The datapoint's current value at dpArrayIndex is looked
        ' up among its allowed values. The description of that allowed value wins, and the general
        ' datapoint description is the fallback. The result is "" when grpIndex is 0 or below,
        ' when the datapoint is not found, or when its value is Nothing.
        Try
            Dim description As String = ""
            ' A group index of 0 or below marks a control with no group, so the empty description
            ' is returned and the help label goes blank.
            If grpIndex > 0 Then '' based on the group number select the unit
                Dim dp As IDatapoint = Unit.DatapointByName(grpIndex - 1, dpName)
                If dp IsNot Nothing Then
                    Dim value = dp.Value(dpArrayIndex)
                    If value IsNot Nothing Then
                        ' The value is compared as a string. A negative index means the current
                        ' value is not in the allowed list, so the generic datapoint description
                        ' is used instead.
                        Dim vIndex As Integer = dp.AllowedValueIndex(System.Convert.ToString(value))
                        If vIndex < 0 Then
                            description = dp.Description
                        Else
                            description = dp.AllowedValueDescription(vIndex)
                            ' An allowed value can exist without its own text. In that case the
                            ' fallback is the generic description, so the help label is not left
                            ' empty for a known value.
                            If description Is Nothing OrElse description = "" Then
                                description = dp.Description
                            End If
                        End If
                    End If
                End If
            End If
            Return description
        Catch ex As Exception
            ' An empty string is returned on error, so the caller clears the help label instead of
            ' leaving stale text.
            TransferError(ex, Me.Name & ": Help Description not available")
            Return ""
        End Try

    End Function


#End Region

#Region "SSM"

    ''' <summary>
    ''' Mouse enter for sdhssmlisten
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SsmCbwRcv_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles SsmCbwRcv.MouseEnter
        Try
            ' The help text comes from the companion label lblSsmCbwRcv, not from the combo box
            ' itself, and always reads array element 0.
            lblHelp.Text = GetHelpDesc(lblSsmCbwRcv.valrevexDpName, lblSsmCbwRcv.valrevexGrpIndex, 0)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SsmCbwRcv_MouseEnter")
        End Try
    End Sub
    ''' <summary>
    ''' Mouse leave for sdhssmlisten
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SsmCbwRcv_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles SsmCbwRcv.MouseLeave
        Try
            ' Clearing on leave means help text is shown only while the pointer is over the
            ' control.
            lblHelp.Text = ""
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' populates the dropdown list of ssminternal based on the sdhssmlisten
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SsmInternal_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles SsmInternal.DropDown
        ' The list is rebuilt every time the dropdown opens, so it always reflects the current
        ' SyncType selection. These early returns happen before Items.Clear, so the previous list
        ' is kept when the unit is missing, the group index is 0 or below, the control is
        ' disabled, or SyncType is empty.
        If Unit Is Nothing Then Return
        Try
            If SsmInternal.valrevexGrpIndex <= 0 Then Return
            If SsmInternal.valrevexDisableText Then Return
            If Me.SyncType.Text = "" Then Return

            ' The value tag of the selected SyncType decides which SSM entries are offered in the
            ' loop below.
            Dim tag As Integer = Me.SyncType.ValueTag(Me.SyncType.Text)
            ''' Define i ssm legacy
            Dim syncDp As IDatapoint = Unit.DatapointByName(SsmInternal.valrevexGrpIndex - 1, "SsmInternal")

            ' The list is cleared before the datapoint and its allowed values are checked, so a
            ' missing datapoint or an empty allowed-value list leaves the dropdown empty, not
            ' stale.
            SsmInternal.Items.Clear()

            If syncDp Is Nothing Then Return
            Dim allowedValues As Array = syncDp.AllowedValues

            If allowedValues Is Nothing Then Return

            For i = 0 To allowedValues.Length - 1 Step 1
                ' Each allowed value is mapped back to its numeric tag. Entries whose tag is not
                ' one of the cases below are never offered.
                Dim ss1tValue As Integer = syncDp.ValueTag(Convert.ToString(allowedValues.GetValue(i)))
                ' Tags 1, 7, 10 and 15 are offered for every SyncType. For example, SyncType tag 2
                ' gives 1, 7, 10, 15 and 99, while tag 12 is left out.
                Select Case ss1tValue
                    Case 1, 7 ''unknown, stu-md
                        SsmInternal.Items.Add(allowedValues.GetValue(i))
                    Case 12 ''prc
                        ' Tag 12 is excluded exactly when the SyncType tag is 2, which is the case
                        ' where tag 99 is included, so the two are never offered together.
                        If tag <> 2 Then
                            SsmInternal.Items.Add(allowedValues.GetValue(i))
                        End If
                    Case 10 ''dnu
                        SsmInternal.Items.Add(allowedValues.GetValue(i))
                        'Leagcy ssm
                    Case 92 ''prs
                        ' Tags 92 to 98 each pair with one SyncType tag, 3 to 9 in order, so at
                        ' most one of them appears at a time. Tag 99 pairs with SyncType tag 2.
                        If tag = 3 Then SsmInternal.Items.Add(allowedValues.GetValue(i))
                    Case 93 ''tnc
                        If tag = 4 Then SsmInternal.Items.Add(allowedValues.GetValue(i))
                    Case 94 ''st2
                        If tag = 5 Then SsmInternal.Items.Add(allowedValues.GetValue(i))
                    Case 95 ''st3
                        If tag = 6 Then SsmInternal.Items.Add(allowedValues.GetValue(i))
                    Case 96 ''stU
                        If tag = 7 Then SsmInternal.Items.Add(allowedValues.GetValue(i))
                    Case 97 ''st4
                        If tag = 8 Then SsmInternal.Items.Add(allowedValues.GetValue(i))
                    Case 98 ''ssu
                        If tag = 9 Then SsmInternal.Items.Add(allowedValues.GetValue(i))
                    Case 99 ''tneq
                        If tag = 2 Then SsmInternal.Items.Add(allowedValues.GetValue(i))
                    Case 15 ''dus
                        ''future use-Same as Dnu
                        SsmInternal.Items.Add(allowedValues.GetValue(i))
                End Select
            Next
        Catch ex As Exception
            ' Any failure while building the list is reported, and the list keeps whatever items
            ' were added before the error.
            TransferError(ex, "SsmInternal dropdown")
        End Try
    End Sub
#End Region


#Region "Active Config"

    ''' <summary>
    ''' to assign whether active config value pasted or not
    ''' </summary>
    ''' <param name="cb"></param>
    ''' <remarks></remarks>
    Private Sub ActiveConfig_OnCbValuePasted(ByVal cb As valrevexComboBox) Handles ActiveConfig.OnCbValuePasted
        ' This handler only raises the pasted flag for ActiveConfig; nothing in this handler
        ' clears it again.
        Try
            m_ActiveConfigPasted = True
        Catch

        End Try
    End Sub
#End Region

#Region "STS Type"

    ''' <summary>
    ''' check for ports to be enabled or disabled
    ''' </summary>
    ''' <param name="index"></param>
    ''' <remarks></remarks>
    Private Sub CheckStsPortsToEnable(ByVal index As Integer)
        ' The zero-based index selects the pair StsTypeN and StsStatusN, where N is index + 1. A
        ' status control stays enabled only when its type's tag is 1. For example, index 3 with an
        ' StsType4 tag of 2 disables StsStatus4. An empty type text leaves the status as it is,
        ' and an index outside 0 to 11 does nothing.
        Try
            Select Case index
                Case 0
                    If StsType1.Text <> "" Then StsStatus1.valrevexDisableText = Not (StsType1.ValueTag(StsType1.Text) = 1)
                Case 1
                    If StsType2.Text <> "" Then StsStatus2.valrevexDisableText = Not (StsType2.ValueTag(StsType2.Text) = 1)
                Case 2
                    If StsType3.Text <> "" Then StsStatus3.valrevexDisableText = Not (StsType3.ValueTag(StsType3.Text) = 1)
                Case 3
                    If StsType4.Text <> "" Then StsStatus4.valrevexDisableText = Not (StsType4.ValueTag(StsType4.Text) = 1)
                Case 4
                    If StsType5.Text <> "" Then StsStatus5.valrevexDisableText = Not (StsType5.ValueTag(StsType5.Text) = 1)
                Case 5
                    If StsType6.Text <> "" Then StsStatus6.valrevexDisableText = Not (StsType6.ValueTag(StsType6.Text) = 1)
                Case 6
                    If StsType7.Text <> "" Then StsStatus7.valrevexDisableText = Not (StsType7.ValueTag(StsType7.Text) = 1)
                Case 7
                    If StsType8.Text <> "" Then StsStatus8.valrevexDisableText = Not (StsType8.ValueTag(StsType8.Text) = 1)
                Case 8
                    If StsType9.Text <> "" Then StsStatus9.valrevexDisableText = Not (StsType9.ValueTag(StsType9.Text) = 1)
                Case 9
                    If StsType10.Text <> "" Then StsStatus10.valrevexDisableText = Not (StsType10.ValueTag(StsType10.Text) = 1)
                Case 10
                    If StsType11.Text <> "" Then StsStatus11.valrevexDisableText = Not (StsType11.ValueTag(StsType11.Text) = 1)
                Case 11
                    If StsType12.Text <> "" Then StsStatus12.valrevexDisableText = Not (StsType12.ValueTag(StsType12.Text) = 1)
                Case Else
                    Return
            End Select
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' check for the status of all port and enable corresponding portstatus
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub StsType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StsType1.TextChanged, StsType2.TextChanged, StsType3.TextChanged, StsType4.TextChanged, StsType5.TextChanged, StsType6.TextChanged, StsType7.TextChanged, StsType8.TextChanged, StsType9.TextChanged, StsType10.TextChanged, StsType11.TextChanged, StsType12.TextChanged
        Try
            ' The sender is one of the twelve StsType combo boxes. Its valrevexDpArrayIndex
            ' identifies the port, and any failure is swallowed without a report.
            Dim lb As valrevexComboBox = sender

            CheckStsPortsToEnable(lb.valrevexDpArrayIndex)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Called by the system whenever the OnStsTypeMain alert signal is received
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="Value"></param>
    ''' <param name="Index"></param>
    ''' <remarks></remarks>
    Public Sub OnStsTypeMainAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            ' Value is converted to Boolean as the bulk flag for STS number Index, counted from 0.
            ' m_StsTypeMain holds these flags for the main configuration, and only a change
            ' triggers a refresh.
            Dim tmp As Boolean = Value
            If m_StsTypeMain.GetSTSBulk(Index) <> tmp Then
                m_StsTypeMain.SetSTSBulk(Index, tmp)
                ' The two tab checks are independent. Tab 2 redraws the main TSI port view, and
                ' tab 5 updates the single STS label for this index.
                If MainTabControl.SelectedIndex = 2 Then
                    TsiMain.RefreshPortView()
                End If
                If MainTabControl.SelectedIndex = 5 Then ' performance monitoring tab active
                    UpdateStsStatusView(Index) ' update the STS status label on the performance monitoring tab
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnStsTypeMainAlert")
        End Try
    End Sub


    ''' <summary>
    ''' Disables label StsN (N = index + 1) when its bulk flag is set, then re-evaluates the path
    ''' counters that depend on it. An index outside 0 to 11 returns without changes.
    ''' </summary>
    Private Sub UpdateStsStatusView(ByVal index As Integer)
        Try
            Select Case index
                Case 0
                    Sts1.valrevexDisableText = m_StsTypeMain.GetSTSBulk(index)
                    ' StsPath_TextChanged is called directly because changing valrevexDisableText
                    ' does not change the label text, so its TextChanged handler would not
                    ' otherwise recompute the dependent counters.
                    StsPath_TextChanged(Sts1, Nothing)
                Case 1
                    Sts2.valrevexDisableText = m_StsTypeMain.GetSTSBulk(index)
                    StsPath_TextChanged(Sts2, Nothing)
                Case 2
                    Sts3.valrevexDisableText = m_StsTypeMain.GetSTSBulk(index)
                    StsPath_TextChanged(Sts3, Nothing)
                Case 3
                    Sts4.valrevexDisableText = m_StsTypeMain.GetSTSBulk(index)
                    StsPath_TextChanged(Sts4, Nothing)
                Case 4
                    Sts5.valrevexDisableText = m_StsTypeMain.GetSTSBulk(index)
                    StsPath_TextChanged(Sts5, Nothing)
                Case 5
                    Sts6.valrevexDisableText = m_StsTypeMain.GetSTSBulk(index)
                    StsPath_TextChanged(Sts6, Nothing)
                Case 6
                    Sts7.valrevexDisableText = m_StsTypeMain.GetSTSBulk(index)
                    StsPath_TextChanged(Sts7, Nothing)
                Case 7
                    Sts8.valrevexDisableText = m_StsTypeMain.GetSTSBulk(index)
                    StsPath_TextChanged(Sts8, Nothing)
                Case 8
                    Sts9.valrevexDisableText = m_StsTypeMain.GetSTSBulk(index)
                    StsPath_TextChanged(Sts9, Nothing)
                Case 9
                    Sts10.valrevexDisableText = m_StsTypeMain.GetSTSBulk(index)
                    StsPath_TextChanged(Sts10, Nothing)
                Case 10
                    Sts11.valrevexDisableText = m_StsTypeMain.GetSTSBulk(index)
                    StsPath_TextChanged(Sts11, Nothing)
                Case 11
                    Sts12.valrevexDisableText = m_StsTypeMain.GetSTSBulk(index)
                    StsPath_TextChanged(Sts12, Nothing)
                Case Else
                    Return
            End Select
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' set enable and disable status of sw
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub StsSection_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StsSection.TextChanged
        Try
            If StsSection.Text <> "" Then
                ' The selected section text is converted to its tag and narrowed to Short. Empty
                ' text skips the update and keeps the current states.
                Dim index As Short = StsSection.ValueTag(StsSection.Text)
                ''Section table 30
                BerS.valrevexDisableText = index = 3 Or index = 4
                CvS.valrevexDisableText = index = 3 Or index = 4
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' set enable and disable status of line
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub StsLine_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StsLine.TextChanged
        Try
            If StsLine.Text <> "" Then
                ' For the line, only tag 4 disables all four counters, near end and far end (BerL,
                ' CvL, BerLfe, CvLfe). Any other tag enables them.
                Dim index As Short = StsLine.ValueTag(StsLine.Text)
                ''Line table 31
                BerL.valrevexDisableText = index = 4
                CvL.valrevexDisableText = index = 4
                BerLfe.valrevexDisableText = index = 4
                CvLfe.valrevexDisableText = index = 4
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' set enable and disable status of path orstatus
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub StsPath_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sts1.TextChanged, Sts2.TextChanged, Sts3.TextChanged, Sts4.TextChanged, Sts5.TextChanged, Sts6.TextChanged, Sts7.TextChanged, Sts8.TextChanged, Sts9.TextChanged, Sts10.TextChanged, Sts11.TextChanged, Sts12.TextChanged
        Try
            ' The sender is one of the twelve Sts labels, and its array index picks which set of
            ' path counters is updated in the Select below.
            Dim lpath As valrevexLabel = sender

            Dim index As Integer
            Dim disPFE, disPPM As Boolean
            ''Path table 32

            disPFE = lpath.valrevexDisableText
            ' Both flags start from the label's own disabled state, so a disabled label disables
            ' every dependent counter.
            disPPM = disPFE
            ' For an enabled label with text, BerP and CvP are disabled for tags 4 and 7, and the
            ' far-end counters are disabled for any tag above 0. For example, tag 0 enables
            ' everything, while tag 4 disables BerP, CvP and both far-end counters and leaves EsP
            ' and SesP enabled. An enabled label with empty text leaves both flags False, so
            ' everything is enabled.
            If Not lpath.valrevexDisableText AndAlso lpath.Text <> "" Then
                index = lpath.ValueTag(lpath.Text)
                disPPM = index = 4 Or index = 7
                disPFE = index > 0
            End If
            ' Array index 0 to 11 selects counter set N = index + 1. There is no Case Else, so any
            ' other index changes nothing. EsP and SesP follow only the label's disabled state,
            ' not its tag.
            Select Case lpath.valrevexDpArrayIndex
                Case 0
                    BerP1.valrevexDisableText = disPPM
                    CvP1.valrevexDisableText = disPPM
                    BerPfe1.valrevexDisableText = disPFE
                    CvPfe1.valrevexDisableText = disPFE
                    EsP1.valrevexDisableText = lpath.valrevexDisableText
                    SesP1.valrevexDisableText = lpath.valrevexDisableText
                Case 1
                    BerP2.valrevexDisableText = disPPM
                    CvP2.valrevexDisableText = disPPM
                    BerPfe2.valrevexDisableText = disPFE
                    CvPfe2.valrevexDisableText = disPFE
                    EsP2.valrevexDisableText = lpath.valrevexDisableText
                    SesP2.valrevexDisableText = lpath.valrevexDisableText
                Case 2
                    BerP3.valrevexDisableText = disPPM
                    CvP3.valrevexDisableText = disPPM
                    BerPfe3.valrevexDisableText = disPFE
                    CvPfe3.valrevexDisableText = disPFE
                    EsP3.valrevexDisableText = lpath.valrevexDisableText
                    SesP3.valrevexDisableText = lpath.valrevexDisableText
                Case 3
                    BerP4.valrevexDisableText = disPPM
                    CvP4.valrevexDisableText = disPPM
                    BerPfe4.valrevexDisableText = disPFE
                    CvPfe4.valrevexDisableText = disPFE
                    EsP4.valrevexDisableText = lpath.valrevexDisableText
                    SesP4.valrevexDisableText = lpath.valrevexDisableText
                Case 4
                    BerP5.valrevexDisableText = disPPM
                    CvP5.valrevexDisableText = disPPM
                    BerPfe5.valrevexDisableText = disPFE
                    CvPfe5.valrevexDisableText = disPFE
                    EsP5.valrevexDisableText = lpath.valrevexDisableText
                    SesP5.valrevexDisableText = lpath.valrevexDisableText
                Case 5
                    BerP6.valrevexDisableText = disPPM
                    CvP6.valrevexDisableText = disPPM
                    BerPfe6.valrevexDisableText = disPFE
                    CvPfe6.valrevexDisableText = disPFE
                    EsP6.valrevexDisableText = lpath.valrevexDisableText
                    SesP6.valrevexDisableText = lpath.valrevexDisableText
                Case 6
                    BerP7.valrevexDisableText = disPPM
                    CvP7.valrevexDisableText = disPPM
                    BerPfe7.valrevexDisableText = disPFE
                    CvPfe7.valrevexDisableText = disPFE
                    EsP7.valrevexDisableText = lpath.valrevexDisableText
                    SesP7.valrevexDisableText = lpath.valrevexDisableText
                Case 7
                    BerP8.valrevexDisableText = disPPM
                    CvP8.valrevexDisableText = disPPM
                    BerPfe8.valrevexDisableText = disPFE
                    CvPfe8.valrevexDisableText = disPFE
                    EsP8.valrevexDisableText = lpath.valrevexDisableText
                    SesP8.valrevexDisableText = lpath.valrevexDisableText
                Case 8
                    BerP9.valrevexDisableText = disPPM
                    CvP9.valrevexDisableText = disPPM
                    BerPfe9.valrevexDisableText = disPFE
                    CvPfe9.valrevexDisableText = disPFE
                    EsP9.valrevexDisableText = lpath.valrevexDisableText
                    SesP9.valrevexDisableText = lpath.valrevexDisableText
                Case 9
                    BerP10.valrevexDisableText = disPPM
                    CvP10.valrevexDisableText = disPPM
                    BerPfe10.valrevexDisableText = disPFE
                    CvPfe10.valrevexDisableText = disPFE
                    EsP10.valrevexDisableText = lpath.valrevexDisableText
                    SesP10.valrevexDisableText = lpath.valrevexDisableText
                Case 10
                    BerP11.valrevexDisableText = disPPM
                    CvP11.valrevexDisableText = disPPM
                    BerPfe11.valrevexDisableText = disPFE
                    CvPfe11.valrevexDisableText = disPFE
                    EsP11.valrevexDisableText = lpath.valrevexDisableText
                    SesP11.valrevexDisableText = lpath.valrevexDisableText
                Case 11
                    BerP12.valrevexDisableText = disPPM
                    CvP12.valrevexDisableText = disPPM
                    BerPfe12.valrevexDisableText = disPFE
                    CvPfe12.valrevexDisableText = disPFE
                    EsP12.valrevexDisableText = lpath.valrevexDisableText
                    SesP12.valrevexDisableText = lpath.valrevexDisableText
            End Select
        Catch

        End Try
    End Sub

#End Region

#Region "Backup config"

    ''' <summary>
    ''' to removeBackupTab from mainTabControl, to use when disabled
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RemoveBackupTab()
        Try
            ' More than seven pages means TabConfig is present as the eighth page, at index 7, so
            ' nothing happens when it was already removed.
            If MainTabControl.TabPages.Count > 7 Then
                Dim index As Integer = MainTabControl.SelectedIndex
                ' The SelectedIndexChanged handler is detached while the page is removed, so the
                ' selection shift caused by the removal does not run the tab-change logic.
                RemoveHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
                MainTabControl.TabPages.Remove(TabConfig)
                SetCollectionEnblState(7, False)
                AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
                ' The earlier selection is restored only after the handler is reattached, so the
                ' final selection goes through MainTabControl_SelectedIndexChanged. If the removed
                ' page itself was selected (index 7), the first tab is selected instead.
                MainTabControl.SelectedIndex = index
                If index = 7 Then MainTabControl.SelectedIndex = 0
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & "RemoveBackupTab")
        End Try
    End Sub

    ''' <summary>
    ''' to update backupConfig Tab
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateBackupConfigTab()
        ' The backup page is shown only when both m_BackupAllowed and m_AllowConfigTwo are True;
        ' if either is False the page is removed.
        Try
            '''Backup allowed bit
            If Not m_BackupAllowed Then
                RemoveBackupTab()
                Return

            ElseIf Not m_AllowConfigTwo Then
                RemoveBackupTab()
                Return
            End If

            ' Adding only when fewer than eight pages exist keeps repeated calls from inserting
            ' TabConfig twice. Appending it makes it index 7, which RemoveBackupTab and
            ' OnStsTypeBackupAlert rely on.
            If MainTabControl.TabPages.Count < 8 Then
                ' Collection 7 is enabled before the page is added, the reverse of
                ' RemoveBackupTab, which disables it after removing the page.
                SetCollectionEnblState(7, True)
                MainTabControl.TabPages.Add(TabConfig)
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".UpdateBackupConfigTab")
        End Try
    End Sub

    ''' <summary>
    ''' Called by the system whenever the OnAllowConfigTwo alert signal is received
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="Value"></param>
    ''' <param name="Index"></param>
    ''' <remarks></remarks>
    Public Sub OnAllowConfigTwoAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            ' When backup is not allowed, the flag is forced to False and the tab layout is left
            ' untouched.
            If m_BackupAllowed Then
                Dim tmp As Boolean = Value
                ' Value is converted to Boolean, and the tab is updated only on a real change of
                ' the flag.
                If m_AllowConfigTwo <> tmp Then
                    m_AllowConfigTwo = tmp
                    UpdateBackupConfigTab() ' updates the backup config tab according to m_AllowConfigTwo
                End If
            Else
                m_AllowConfigTwo = False
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnAllowConfigTwoAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Called by the system whenever the OnActiveConfig alert signal is received
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="Value"></param>
    ''' <param name="Index"></param>
    ''' <remarks></remarks>
    Private Sub OnActiveConfigChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            ' The page caption becomes "Config " followed by the value, so a value of 2 shows
            ' "Config 2". Nothing happens when backup is not allowed or TabConfig is Nothing.
            If m_BackupAllowed AndAlso TabConfig IsNot Nothing Then
                Dim tmp As String = Convert.ToString(Value)
                TabConfig.Text = "Config " & tmp
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnActiveConfigChanged")
        End Try
    End Sub

    ''' <summary>
    ''' to enableDisable allowConfig bits of activeConfig option and also to show and hide accordingly
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub AllowConfigTwo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This handler has no Handles clause and is attached with AddHandler. ActiveConfigR and
        ' ActiveConfig act as alternatives: exactly one of them is visible. When the box is
        ' checked, ActiveConfig is shown and enabled, and ActiveConfigR is hidden and disabled.
        Try
            If m_BackupAllowed Then
                ActiveConfigR.Visible = Not AllowConfigTwo.Checked
                ActiveConfigR.valrevexDisableText = AllowConfigTwo.Checked

                ActiveConfig.Visible = AllowConfigTwo.Checked 'not visible by default watch enabled
                ActiveConfig.valrevexDisableText = Not AllowConfigTwo.Checked
            Else
                ' Without backup support, only ActiveConfigR is shown, and it is disabled, so no
                ' active configuration can be chosen.
                ActiveConfigR.Visible = True
                ActiveConfigR.valrevexDisableText = True

                ActiveConfig.Visible = False 'not visible by default watch enabled
                ActiveConfig.valrevexDisableText = True

                ' The checkbox is forced off with its own handler detached, so setting Checked to
                ' False does not run this method again.
                If AllowConfigTwo.Checked Then
                    RemoveHandler AllowConfigTwo.CheckedChanged, AddressOf AllowConfigTwo_CheckedChanged
                    AllowConfigTwo.Checked = False
                    AddHandler AllowConfigTwo.CheckedChanged, AddressOf AllowConfigTwo_CheckedChanged
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".AllowConfigTwo_CheckedChanged")
        End Try

    End Sub

#End Region

#Region "Backup STS TYPE"

    ''' <summary>
    ''' Called by the system whenever the OnStsTypeBackup alert signal is received
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="Value"></param>
    ''' <param name="Index"></param>
    ''' <remarks></remarks>
    Public Sub OnStsTypeBackupAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            ' Mirrors OnStsTypeMainAlert, but uses m_StsTypeBackup for the backup configuration.
            ' When backup is not allowed, the alert is ignored completely and no flag is reset.
            If m_BackupAllowed Then
                Dim tmp As Boolean = Value
                If m_StsTypeBackup.GetSTSBulk(Index) <> tmp Then
                    m_StsTypeBackup.SetSTSBulk(Index, tmp)
                    ' The backup TSI port view is redrawn only while page 7 is selected, which is
                    ' the position UpdateBackupConfigTab gives TabConfig.
                    If MainTabControl.SelectedIndex = 7 Then ' tsi crossconnect tab active
                        TsiBackup.RefreshPortView()
                    End If
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnStsTypeBackupAlert")
        End Try
    End Sub
#End Region


End Class
