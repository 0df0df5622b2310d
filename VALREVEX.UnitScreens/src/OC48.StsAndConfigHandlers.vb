' Compiled only when the serie name symbol is empty or "TreeView", and adds event handlers to the
' OC48 unit control that keep its screen consistent with device state. Alert callbacks store
' incoming values in shared fields (m_Sts1TypeIsVt, m_StsTypeArray, m_Sts3Type, m_StsTypeMain,
' m_AllowConfigTwo), and drop-down and text-changed handlers read those fields to filter list
' items or enable and disable dependent controls. Several alert handlers refresh a view only when
' its tab is selected (index 5 for STS status, 2 for the main port view). The backup configuration
' tab is added or removed from the m_BackupAllowed and m_AllowConfigTwo flags, and the package
' status handlers choose between reboot and boot controls from the other package's version.
#If _MySerieName = "" Or _MySerieName = "TreeView" Then
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Partial Public Class OC48
    Inherits UnitBaseControl

#Region "general"

    ''' <summary>
    ''' Rebuilds the list every time it opens, so the items always reflect the current SyncType,
    ''' SsmMode and TreatSsm0AsDus choices rather than those in effect when the list was last
    ''' filled.
    ''' </summary>
    Private Sub SsmInternal_DropDown(sender As Object, e As System.EventArgs) Handles SsmInternal.DropDown
        If Me.Unit Is Nothing Then Return
        Try
            ' valrevexGrpIndex is 1-based, as the lookup below subtracts 1; zero or less means no
            ' datapoint group is bound.
            If SsmInternal.valrevexGrpIndex <= 0 Then Exit Sub
            If SsmInternal.valrevexDisableText = True Then Exit Sub
            ' Both selections are needed because their value tags drive every filter below; with
            ' either empty the handler leaves the existing list untouched, since Clear has not run
            ' yet.
            If SyncType.Text = "" Then Exit Sub
            If SsmMode.Text = "" Then Exit Sub
            Dim vDpSsm As IDatapoint = Me.Unit.DatapointByName(SsmInternal.valrevexGrpIndex - 1, SsmInternal.valrevexDpName)
            ' Cleared only after the lookup, so a missing datapoint leaves the list empty rather
            ' than stale.
            SsmInternal.Items.Clear()
            If Not vDpSsm Is Nothing Then
                Dim vValues As Array = vDpSsm.AllowedValues
                If Not vValues Is Nothing Then
                    Dim vSyncType As Integer = SyncType.ValueTag(SyncType.Text)
                    Dim vSsmMode As Integer = SsmMode.ValueTag(SsmMode.Text)
                    Dim vActualValueTag As Integer
                    ' Each allowed value is turned into its tag through the datapoint, and the
                    ' Select Case then keeps or drops it; a tag with no matching case is never
                    ' added.
                    For idx As Integer = 0 To vValues.Length - 1
                        vActualValueTag = vDpSsm.ValueTag(Convert.ToString(vValues.GetValue(idx)))
                        Select Case vActualValueTag
                            ' Tags 92 to 98 each pair with one sync type tag, 3 to 9 (the tag
                            ' minus 89); for example tag 95 is listed only when SyncType's tag is
                            ' 6. Tag 99 breaks the pattern and pairs with sync type 2.
                            Case 92
                                If vSyncType = 3 Then SsmInternal.Items.Add(vValues.GetValue(idx))
                            Case 93
                                If vSyncType = 4 Then SsmInternal.Items.Add(vValues.GetValue(idx))
                            Case 94
                                If vSyncType = 5 Then SsmInternal.Items.Add(vValues.GetValue(idx))
                            Case 95
                                If vSyncType = 6 Then SsmInternal.Items.Add(vValues.GetValue(idx))
                            Case 96
                                If vSyncType = 7 Then SsmInternal.Items.Add(vValues.GetValue(idx))
                            Case 97
                                If vSyncType = 8 Then SsmInternal.Items.Add(vValues.GetValue(idx))
                            Case 98
                                If vSyncType = 9 Then SsmInternal.Items.Add(vValues.GetValue(idx))
                            Case 99
                                If vSyncType = 2 Then SsmInternal.Items.Add(vValues.GetValue(idx))
                            ' These two tags are listed in every sync type and SSM mode.
                            Case 1, 4 'Unknown/DNU
                                SsmInternal.Items.Add(vValues.GetValue(idx))
                            Case 2    'SSU-A
                                ' Example: mode tag 1 with TreatSsm0AsDus unchecked lists SSU-A;
                                ' mode 3, or the box checked, hides it.
                                If vSsmMode <> 3 AndAlso TreatSsm0AsDus.Checked = False Then SsmInternal.Items.Add(vValues.GetValue(idx))
                            Case 3    'SSU-B
                                ' Listed in mode 3, or in mode 1 with the box checked, so in mode
                                ' 1 the checkbox swaps SSU-A for SSU-B.
                                If vSsmMode = 3 Or (vSsmMode = 1 And TreatSsm0AsDus.Checked = True) Then SsmInternal.Items.Add(vValues.GetValue(idx))
                            Case 15   'SEC
                                If vSsmMode = 2 AndAlso TreatSsm0AsDus.Checked = True Then SsmInternal.Items.Add(vValues.GetValue(idx))
                            Case 5    'Options for SSM Gen1
                                ' Tags 5 and 6 need mode 1 and tags 11 and 12 need mode 2, and all
                                ' four are hidden when the sync type tag is 2; tags 7 and 13
                                ' ignore the sync type.
                                If vSyncType <> 2 And vSsmMode = 1 Then SsmInternal.Items.Add(vValues.GetValue(idx))
                            Case 11   'Options for SSM Gen2
                                If vSyncType <> 2 And vSsmMode = 2 Then SsmInternal.Items.Add(vValues.GetValue(idx))
                            Case 6    'Options for BITS Gen1
                                If vSyncType <> 2 AndAlso vSsmMode = 1 Then SsmInternal.Items.Add(vValues.GetValue(idx))
                            Case 12   'Options for BITS Gen2
                                If vSyncType <> 2 AndAlso vSsmMode = 2 Then SsmInternal.Items.Add(vValues.GetValue(idx))
                            Case 7    'Options for SETS Gen1
                                If vSsmMode = 1 Then SsmInternal.Items.Add(vValues.GetValue(idx))
                            Case 13   'Options for SETS Gen2
                                If vSsmMode = 2 Then SsmInternal.Items.Add(vValues.GetValue(idx))
                            ' Tag 8 follows mode 1, while tags 14, 9 and 10 follow mode 2, with no
                            ' sync type condition.
                            Case 8
                                If vSsmMode = 1 Then SsmInternal.Items.Add(vValues.GetValue(idx))
                            Case 14
                                If vSsmMode = 2 Then SsmInternal.Items.Add(vValues.GetValue(idx))
                            Case 9
                                If vSsmMode = 2 Then SsmInternal.Items.Add(vValues.GetValue(idx))
                            Case 10
                                If vSsmMode = 2 Then SsmInternal.Items.Add(vValues.GetValue(idx))
                        End Select
                    Next
                End If
            End If
        Catch ex As Exception
            ' On failure the list keeps whatever items were added before the exception.
            TransferError(ex, Me.Name & ".DropDown")
        End Try
    End Sub

#End Region

#Region "Configuration"

    Private Sub ActiveConfig_OnCbValuePasted(ByVal cb As valrevexComboBox) Handles ActiveConfig.OnCbValuePasted
        Try
            ' Only sets m_ActiveConfigPasted; the empty Catch keeps the paste event from ever
            ' raising out of this handler.
            m_ActiveConfigPasted = True
        Catch
        End Try
    End Sub

#End Region

#Region "System"

    Public Sub OnSts1TypeChange(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            ' NmsMode_DropDown reads this flag to choose the second list entry; a value that CBool
            ' cannot convert is reported and leaves the flag unchanged.
            m_Sts1TypeIsVt = CBool(Value)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnSts1TypeChange")
        End Try
    End Sub

    ''' <summary>
    ''' Fills NmsMode with allowed value 0, then value 1 when m_Sts1TypeIsVt is True or value 2
    ''' otherwise, so the list always has two entries; with fewer than three allowed values, or
    ''' none, the exception is swallowed and the list keeps only what was added.
    ''' </summary>
    Private Sub NmsMode_DropDown(sender As Object, e As System.EventArgs) Handles NmsMode.DropDown
        Try
            If Me.Unit Is Nothing Then Exit Sub
            If NmsMode.valrevexGrpIndex <= 0 Then Exit Sub
            Dim vDpSyncType As IDatapoint = Me.Unit.DatapointByName(NmsMode.valrevexGrpIndex - 1, NmsMode.valrevexDpName)
            NmsMode.Items.Clear()
            If Not vDpSyncType Is Nothing Then
                Dim vValues As Array = vDpSyncType.AllowedValues
                NmsMode.Items.Add(vValues.GetValue(0))
                If m_Sts1TypeIsVt Then
                    NmsMode.Items.Add(vValues.GetValue(1))
                Else
                    NmsMode.Items.Add(vValues.GetValue(2))
                End If
            End If
        Catch
        End Try
    End Sub

    Private Sub SsmMode_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles SsmMode.SelectedIndexChanged
        Try
            If SsmMode Is Nothing OrElse SsmMode.Text = "" Then Exit Sub
            Dim vSsmMode As Integer = SsmMode.ValueTag(SsmMode.Text)
            ' The checkbox stays enabled only for mode tags 1 and 2, the only modes in which
            ' SsmInternal_DropDown consults it; for example tag 3 disables it.
            TreatSsm0AsDus.valrevexDisableText = vSsmMode < 1 Or vSsmMode > 2
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SsmMode_SelectedIndexChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Stores the per-STS flag only when it changes, and redraws that one entry only while tab 5 is
    ''' shown; an Index outside m_StsTypeArray throws and is reported.
    ''' </summary>
    Public Sub OnStsTypeChangedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim vTypeBool As Boolean = CBool(Value)
            If m_StsTypeArray(Index) <> vTypeBool Then
                m_StsTypeArray(Index) = vTypeBool
                If Me.MainTabControl.SelectedIndex = 5 Then UpdateStsStatusView(Index)
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnSlotAssignedAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Value is a per-group type covering three STS entries; it is cached only on change, and the
    ''' entries are redrawn only while tab 5 is selected.
    ''' </summary>
    Public Sub OnSts3TypeErrorAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim vType3 As Integer = CInt(Value)
            If m_Sts3Type(Index) <> vType3 Then
                m_Sts3Type(Index) = vType3
                If Me.MainTabControl.SelectedIndex = 5 Then
                    ' Refreshes the three consecutive STS entries of group Index.
                    For i As Integer = Index * 3 To Index * 3 + 2 'update stsStatus view
                        UpdateStsStatusView(i)
                    Next
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnSlotAssignedAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Maps a flat index 0 to 11 onto label Sts1 to Sts12 and group index\3 in m_Sts3Type; for
    ''' example index 4 uses Sts5 and m_Sts3Type(1). An entry is disabled when its group type
    ''' exceeds 1 or its own flag is True, and any other index does nothing.
    ''' </summary>
    Private Sub UpdateStsStatusView(ByVal index As Integer)
        Try
            Select Case index
                Case 0
                    Sts1.valrevexDisableText = m_Sts3Type(0) > 1 Or m_StsTypeArray(index)
                    ' Called directly because setting the disable flag does not change the text,
                    ' so the dependent counters would otherwise keep their old state.
                    StsPath_TextChanged(Sts1, Nothing)
                Case 1
                    Sts2.valrevexDisableText = m_Sts3Type(0) > 1 Or m_StsTypeArray(index)
                    StsPath_TextChanged(Sts2, Nothing)
                Case 2
                    Sts3.valrevexDisableText = m_Sts3Type(0) > 1 Or m_StsTypeArray(index)
                    StsPath_TextChanged(Sts3, Nothing)
                Case 3
                    Sts4.valrevexDisableText = m_Sts3Type(1) > 1 Or m_StsTypeArray(index)
                    StsPath_TextChanged(Sts4, Nothing)
                Case 4
                    Sts5.valrevexDisableText = m_Sts3Type(1) > 1 Or m_StsTypeArray(index)
                    StsPath_TextChanged(Sts5, Nothing)
                Case 5
                    Sts6.valrevexDisableText = m_Sts3Type(1) > 1 Or m_StsTypeArray(index)
                    StsPath_TextChanged(Sts6, Nothing)
                Case 6
                    Sts7.valrevexDisableText = m_Sts3Type(2) > 1 Or m_StsTypeArray(index)
                    StsPath_TextChanged(Sts7, Nothing)
                Case 7
                    Sts8.valrevexDisableText = m_Sts3Type(2) > 1 Or m_StsTypeArray(index)
                    StsPath_TextChanged(Sts8, Nothing)
                Case 8
                    Sts9.valrevexDisableText = m_Sts3Type(2) > 1 Or m_StsTypeArray(index)
                    StsPath_TextChanged(Sts9, Nothing)
                Case 9
                    Sts10.valrevexDisableText = m_Sts3Type(3) > 1 Or m_StsTypeArray(index)
                    StsPath_TextChanged(Sts10, Nothing)
                Case 10
                    Sts11.valrevexDisableText = m_Sts3Type(3) > 1 Or m_StsTypeArray(index)
                    StsPath_TextChanged(Sts11, Nothing)
                Case 11
                    Sts12.valrevexDisableText = m_Sts3Type(3) > 1 Or m_StsTypeArray(index)
                    StsPath_TextChanged(Sts12, Nothing)
            End Select
        Catch
        End Try
    End Sub
#End Region

#Region "Main"

    ''' <summary>
    ''' Main-tab counterpart of the STS type alert: the flag lives in m_StsTypeMain, and the port
    ''' view redraws only on change and only while tab 2 is selected.
    ''' </summary>
    Public Sub OnSts1TypeMainAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim vTypeBool As Boolean = CBool(Value)
            If m_StsTypeMain.GetSTSBulk(Index) <> vTypeBool Then
                m_StsTypeMain.SetSTSBulk(Index, vTypeBool)
                If Me.MainTabControl.SelectedIndex = 2 Then TsiMain.RefreshPortView()
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnStsTypeMainAlert")
        End Try
    End Sub

    Public Sub OnSts3TypeMainAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim vType3 As Integer = CInt(Value)
            ' Not cached in this control; the value is forwarded to TsiMain only while tab 2 is
            ' selected, so an alert arriving on another tab is not applied by this handler.
            If Me.MainTabControl.SelectedIndex = 2 Then TsiMain.SetSts3TypeIsSts1(Index, vType3)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnStsTypeMainAlert")
        End Try
    End Sub
#End Region

#Region "stspath properties"

    Private Sub StsSection_TextChanged(sender As System.Object, e As System.EventArgs) Handles StsSection.TextChanged
        Try
            If StsSection.Text = "" Then Exit Sub
            Dim vSection As Short = StsSection.ValueTag(StsSection.Text)
            ' Section tags 3 and 4 disable both section counters, and any other tag re-enables
            ' them; empty text leaves them as they are.
            BerS.valrevexDisableText = (vSection = 3 Or vSection = 4)
            CvS.valrevexDisableText = (vSection = 3 Or vSection = 4)
        Catch
        End Try
    End Sub

    Private Sub StsLine_TextChanged(sender As System.Object, e As System.EventArgs) Handles StsLine.TextChanged
        Try
            If StsLine.Text = "" Then Exit Sub
            Dim vLine As Short = StsLine.ValueTag(StsLine.Text)
            ' Line tag 4 disables all four line counters together, and any other tag enables them.
            BerL.valrevexDisableText = (vLine = 4)
            CvL.valrevexDisableText = (vLine = 4)
            BerLfe.valrevexDisableText = (vLine = 4)
            CvLfe.valrevexDisableText = (vLine = 4)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shared by Sts1 to Sts12 and also called from UpdateStsStatusView with e as Nothing;
    ''' valrevexDpArrayIndex (0-based) picks the counter set whose names end in index plus 1.
    ''' </summary>
    Private Sub StsPath_TextChanged(sender As System.Object, e As System.EventArgs) Handles Sts1.TextChanged, Sts2.TextChanged, Sts3.TextChanged, Sts4.TextChanged, Sts5.TextChanged, Sts6.TextChanged, Sts7.TextChanged, Sts8.TextChanged, Sts9.TextChanged, Sts10.TextChanged, Sts11.TextChanged, Sts12.TextChanged
        Try
            Dim vLabel As valrevexLabel = CType(sender, valrevexLabel)
            Dim vPath As Integer
            Dim vDisablePath As Boolean = vLabel.valrevexDisableText
            ' A disabled label starts with both flags True, so every counter of that path ends up
            ' disabled.
            Dim vDisableFe As Boolean = vDisablePath
            ' For an enabled label with text, path tags 4 and 7 disable the near-end counters, and
            ' any tag above 0 disables the far-end ones; for example tag 2 keeps near-end enabled
            ' but disables far-end, and tag 4 disables both. Empty text leaves both enabled.
            If Not vDisablePath AndAlso vLabel.Text <> "" Then
                vPath = vLabel.ValueTag(vLabel.Text)
                vDisablePath = (vPath = 4 Or vPath = 7)
                vDisableFe = (vPath > 0)
            End If
            Select Case vLabel.valrevexDpArrayIndex
                Case 0
                    BerP1.valrevexDisableText = vDisablePath
                    CvP1.valrevexDisableText = vDisablePath
                    BerPfe1.valrevexDisableText = vDisableFe
                    CvPfe1.valrevexDisableText = vDisableFe
                    ' ES and SES follow only the label's own disabled state, never the path tag.
                    EsP1.valrevexDisableText = vLabel.valrevexDisableText
                    SesP1.valrevexDisableText = vLabel.valrevexDisableText
                Case 1
                    BerP2.valrevexDisableText = vDisablePath
                    CvP2.valrevexDisableText = vDisablePath
                    BerPfe2.valrevexDisableText = vDisableFe
                    CvPfe2.valrevexDisableText = vDisableFe
                    EsP2.valrevexDisableText = vLabel.valrevexDisableText
                    SesP2.valrevexDisableText = vLabel.valrevexDisableText
                Case 2
                    BerP3.valrevexDisableText = vDisablePath
                    CvP3.valrevexDisableText = vDisablePath
                    BerPfe3.valrevexDisableText = vDisableFe
                    CvPfe3.valrevexDisableText = vDisableFe
                    EsP3.valrevexDisableText = vLabel.valrevexDisableText
                    SesP3.valrevexDisableText = vLabel.valrevexDisableText
                Case 3
                    BerP4.valrevexDisableText = vDisablePath
                    CvP4.valrevexDisableText = vDisablePath
                    BerPfe4.valrevexDisableText = vDisableFe
                    CvPfe4.valrevexDisableText = vDisableFe
                    EsP4.valrevexDisableText = vLabel.valrevexDisableText
                    SesP4.valrevexDisableText = vLabel.valrevexDisableText
                Case 4
                    BerP5.valrevexDisableText = vDisablePath
                    CvP5.valrevexDisableText = vDisablePath
                    BerPfe5.valrevexDisableText = vDisableFe
                    CvPfe5.valrevexDisableText = vDisableFe
                    EsP5.valrevexDisableText = vLabel.valrevexDisableText
                    SesP5.valrevexDisableText = vLabel.valrevexDisableText
                Case 5
                    BerP6.valrevexDisableText = vDisablePath
                    CvP6.valrevexDisableText = vDisablePath
                    BerPfe6.valrevexDisableText = vDisableFe
                    CvPfe6.valrevexDisableText = vDisableFe
                    EsP6.valrevexDisableText = vLabel.valrevexDisableText
                    SesP6.valrevexDisableText = vLabel.valrevexDisableText
                Case 6
                    BerP7.valrevexDisableText = vDisablePath
                    CvP7.valrevexDisableText = vDisablePath
                    BerPfe7.valrevexDisableText = vDisableFe
                    CvPfe7.valrevexDisableText = vDisableFe
                    EsP7.valrevexDisableText = vLabel.valrevexDisableText
                    SesP7.valrevexDisableText = vLabel.valrevexDisableText
                Case 7
                    BerP8.valrevexDisableText = vDisablePath
                    CvP8.valrevexDisableText = vDisablePath
                    BerPfe8.valrevexDisableText = vDisableFe
                    CvPfe8.valrevexDisableText = vDisableFe
                    EsP8.valrevexDisableText = vLabel.valrevexDisableText
                    SesP8.valrevexDisableText = vLabel.valrevexDisableText
                Case 8
                    BerP9.valrevexDisableText = vDisablePath
                    CvP9.valrevexDisableText = vDisablePath
                    BerPfe9.valrevexDisableText = vDisableFe
                    CvPfe9.valrevexDisableText = vDisableFe
                    EsP9.valrevexDisableText = vLabel.valrevexDisableText
                    SesP9.valrevexDisableText = vLabel.valrevexDisableText
                Case 9
                    BerP10.valrevexDisableText = vDisablePath
                    CvP10.valrevexDisableText = vDisablePath
                    BerPfe10.valrevexDisableText = vDisableFe
                    CvPfe10.valrevexDisableText = vDisableFe
                    EsP10.valrevexDisableText = vLabel.valrevexDisableText
                    SesP10.valrevexDisableText = vLabel.valrevexDisableText
                Case 10
                    BerP11.valrevexDisableText = vDisablePath
                    CvP11.valrevexDisableText = vDisablePath
                    BerPfe11.valrevexDisableText = vDisableFe
                    CvPfe11.valrevexDisableText = vDisableFe
                    EsP11.valrevexDisableText = vLabel.valrevexDisableText
                    SesP11.valrevexDisableText = vLabel.valrevexDisableText
                Case 11
                    BerP12.valrevexDisableText = vDisablePath
                    CvP12.valrevexDisableText = vDisablePath
                    BerPfe12.valrevexDisableText = vDisableFe
                    CvPfe12.valrevexDisableText = vDisableFe
                    EsP12.valrevexDisableText = vLabel.valrevexDisableText
                    SesP12.valrevexDisableText = vLabel.valrevexDisableText
            End Select
        Catch
        End Try
    End Sub

#End Region

#Region "Remove Backup Config"

    ''' <summary>
    ''' The tab count above 8 stands for TabConfig being present.
    ''' </summary>
    Private Sub RemoveBackupTab()
        Try
            If MainTabControl.TabPages.Count <= 8 Then Exit Sub
            Dim vSelectedTabIndex As Integer = MainTabControl.SelectedIndex
            ' Detached so that removing the tab, which can shift the selection, does not run
            ' MainTabControl_SelectedIndexChanged partway through.
            RemoveHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
            MainTabControl.TabPages.Remove(TabConfig)
            SetCollectionEnblState(8, False)
            AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
            ' Runs after the handler is reattached, so restoring the selection does go through
            ' MainTabControl_SelectedIndexChanged; when the removed tab was the selected one
            ' (index 8) the selection moves to the first tab.
            MainTabControl.SelectedIndex = vSelectedTabIndex
            If vSelectedTabIndex = 8 Then
                MainTabControl.SelectedIndex = 0
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & "RemoveBackupTab")
        End Try
    End Sub

    ''' <summary>
    ''' The tab is shown only when both m_BackupAllowed and m_AllowConfigTwo are True, and removed
    ''' otherwise.
    ''' </summary>
    Private Sub UpdateBackupConfigTab()
        Try 'update backupconfig tab
            If m_BackupAllowed = False Then
                RemoveBackupTab()
                Exit Sub
            End If ' Backup is not supported
            If m_AllowConfigTwo = False Then
                RemoveBackupTab()
                Exit Sub
            End If ' Backup not allowed
            ' The count check keeps repeated calls from adding TabConfig twice; it is appended
            ' last, the position RemoveBackupTab's count test relies on.
            If MainTabControl.TabPages.Count < 9 Then 'show config tab
                SetCollectionEnblState(8, True)
                MainTabControl.TabPages.Add(TabConfig)
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".UpdateBackupConfigTab")
        End Try
    End Sub

    Public Sub OnAllowConfigTwoAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            ' Without backup support the flag is forced False and the tab is left as it is.
            If m_BackupAllowed = False Then 'backup not allowed
                m_AllowConfigTwo = False
                Exit Sub
            End If
            Dim opAllow As Boolean = CBool(Value)
            ' A repeated value does nothing; only a change touches the tab.
            If m_AllowConfigTwo <> opAllow Then
                m_AllowConfigTwo = opAllow
                UpdateBackupConfigTab()
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnAllowConfigTwoAlert")
        End Try
    End Sub

#End Region

#Region "Configuration"

    Private Sub OnActiveConfigChanged(sender As valrevexAlert, Value As Object, Index As Integer)
        Try
            If m_BackupAllowed = False Then Exit Sub
            If TabConfig Is Nothing Then Exit Sub
            Dim vActiveConfig As String = Convert.ToString(Value)
            ' Example: value 2 yields the caption "Config 2"; the caption is not updated when
            ' backup is not allowed.
            TabConfig.Text = "Config " & vActiveConfig
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnActiveConfigChanged")
        End Try
    End Sub


    ''' <summary>
    ''' Wired with AddHandler rather than Handles. When the checkbox is checked ActiveConfig is
    ''' shown and enabled; when unchecked ActiveConfigR takes its place, disabled.
    ''' </summary>
    Private Sub AllowConfigTwo_CheckedChanged(sender As System.Object, e As System.EventArgs)
        Try
            If m_BackupAllowed = False Then
                ActiveConfigR.Visible = True
                ActiveConfigR.valrevexDisableText = True
                ActiveConfig.Visible = False
                ActiveConfig.valrevexDisableText = True
                If AllowConfigTwo.Checked = True Then
                    ' Detached while forcing the box off so the handler does not re-enter itself
                    ' through CheckedChanged.
                    RemoveHandler AllowConfigTwo.CheckedChanged, AddressOf AllowConfigTwo_CheckedChanged
                    AllowConfigTwo.Checked = False
                    AddHandler AllowConfigTwo.CheckedChanged, AddressOf AllowConfigTwo_CheckedChanged
                End If
                Exit Sub
            End If
            ActiveConfigR.Visible = Not AllowConfigTwo.Checked
            ActiveConfigR.valrevexDisableText = AllowConfigTwo.Checked
            ActiveConfig.Visible = AllowConfigTwo.Checked
            ActiveConfig.valrevexDisableText = Not AllowConfigTwo.Checked
        Catch ex As Exception
            TransferError(ex, Me.Name & ".AllowConfigTwo_CheckedChanged")
        End Try
    End Sub

#End Region

#Region "maintenance properties"

    Private Sub Package1Status_TextChanged(sender As System.Object, e As System.EventArgs) Handles Package1Status.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            If Package1Status Is Nothing OrElse Package1Status.Text = "" Then Exit Sub
            Dim vPackage1Status As Integer = Package1Status.ValueTag(Package1Status.Text)
            ' Status tags above 2 lock the version and CRC fields and also disable BootPackage1
            ' when it is shown.
            Dim vDisableFilesEdit As Boolean = vPackage1Status > 2
            Package1Version.valrevexDisableText = vDisableFilesEdit
            Package1CRC1.valrevexDisableText = vDisableFilesEdit
            Package1CRC2.valrevexDisableText = vDisableFilesEdit
            Package1CRC3.valrevexDisableText = vDisableFilesEdit
            ' Tag 1 always offers an enabled Reboot1 and hides BootPackage1, whatever the other
            ' package's version.
            If vPackage1Status = 1 Then
                Reboot1.Visible = True
                Reboot1.valrevexDisableText = False
                BootPackage1.Visible = False
                BootPackage1.valrevexDisableText = True
            Else ' status <> loading
                ' Example: package 2 version 1 with subversion 97 shows a disabled Reboot1;
                ' subversion 98 or version 2 shows BootPackage1 instead.
                If m_Package2Version < 1 OrElse (m_Package2Version = 1 And m_Package2SubVersion < 98) Then
                    BootPackage1.Visible = False
                    BootPackage1.valrevexDisableText = True
                    Reboot1.Visible = True
                    Reboot1.valrevexDisableText = True
                Else
                    Reboot1.Visible = False
                    Reboot1.valrevexDisableText = True
                    BootPackage1.Visible = True
                    BootPackage1.valrevexDisableText = vDisableFilesEdit
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".PackageStatus_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the package 1 handler with the roles swapped, testing package 1's version; in the
    ''' older-version branch both Reboot2 and BootPackage2 are hidden, whereas package 1 keeps
    ''' Reboot1 visible.
    ''' </summary>
    Private Sub Package2Status_TextChanged(sender As System.Object, e As System.EventArgs) Handles Package2Status.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            If Package2Status Is Nothing OrElse Package2Status.Text = "" Then Exit Sub
            Dim vPackage2Status As Integer = Package2Status.ValueTag(Package2Status.Text)
            Dim vDisableFilesEdit As Boolean = vPackage2Status > 2
            Package2Version.valrevexDisableText = vDisableFilesEdit
            Package2CRC1.valrevexDisableText = vDisableFilesEdit
            Package2CRC2.valrevexDisableText = vDisableFilesEdit
            Package2CRC3.valrevexDisableText = vDisableFilesEdit
            If vPackage2Status = 1 Then
                Reboot2.Visible = True
                Reboot2.valrevexDisableText = False
                BootPackage2.Visible = False
                BootPackage2.valrevexDisableText = True
            Else ' status <> loading
                ' Example: package 1 version 0 hides both buttons; version 1 with subversion 98
                ' shows BootPackage2, enabled unless the status tag is above 2.
                If m_Package1Version < 1 OrElse (m_Package1Version = 1 And m_Package1SubVersion < 98) Then
                    BootPackage2.Visible = False
                    BootPackage2.valrevexDisableText = True
                    Reboot2.Visible = False
                    Reboot2.valrevexDisableText = True
                Else
                    Reboot2.Visible = False
                    Reboot2.valrevexDisableText = True
                    BootPackage2.Visible = True
                    BootPackage2.valrevexDisableText = vDisableFilesEdit
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".PackageStatus_TextChanged")
        End Try
    End Sub

#End Region

End Class
#End If
