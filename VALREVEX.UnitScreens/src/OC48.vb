' Builds a unit screen whose main tab pages each have a numbered data-point collection, and feeds
' alert callbacks and editor controls into those collections. The constructor sizes the
' collections from the page count, registers named alert objects by item index, then walks each
' page's control tree by tab position to register its controls. The main and backup TSI child
' controls get separate STS-type holders through ParentInfo. Their error and commit events are
' forwarded while the screen lives and detached again in Dispose.
Partial Public Class OC48
    Inherits UnitBaseControl

#Region "The Class itself"

    Public Sub New()
        InitializeComponent()
        ' Main and backup TSI controls receive separate STS-type holders, so main and backup type
        ' state are kept in different objects.
        TsiMain.ParentInfo = m_StsTypeMain
        TsiBackup.ParentInfo = m_StsTypeBackup
        ' Clears the twelve STS-1 type flags, indices 0 to 11, the same range used by the
        ' Sts1TypeIsBulk alerts registered below.
        For i As Integer = 0 To 11
            m_StsTypeArray(i) = False
        Next
        ' Both optic level alarm flags start cleared, before any alert is registered.
        m_OpticLevelAlarm = False
        m_OpticLevelFailAlarm = False
        'This call is required by the Windows Form Designer.
        'Add any initialization after the InitializeComponent() call.
        SetCollectionsNumber(MainTabControl.TabPages.Count)

        ' Collections are sized from the page count just above, so the second AddDpControl
        ' argument is a tab position. Collection 0 receives the optic level, frequency status and
        ' Sts1IsVT alerts, each for item 0.
        AddDpControl(New valrevexAlert(1, "OpticLevelAlarm", 0, AddressOf OnOpticLevelAlarmAlert), 0)

        AddDpControl(New valrevexAlert(1, "OpticLevelFailAlarm", 0, AddressOf OnOpticLevelFailAlert), 0)

        AddDpControl(New valrevexAlert(1, "LineFreqStatus", 0, AddressOf OnLineFreqChanged), 0)

        AddDpControl(New valrevexAlert(1, "CompFreqStatus", 0, AddressOf OnCompFreqChanged), 0)

        AddDpControl(New valrevexAlert(1, "Sts1IsVT", 0, AddressOf OnSts1TypeChange), 0)

        ' The same BackupConfig and AllowConfigTwo pair, sharing the two handlers, is registered
        ' in each of collections 0 to 8; collection 8 is listed before 7.
        AddDpControl(New valrevexAlert(10, "BackupConfig", 0, AddressOf OnActiveConfigChanged), 0)   'BackupConfigChanged
        AddDpControl(New valrevexAlert(10, "AllowConfigTwo", 0, AddressOf OnAllowConfigTwoAlert), 0)  'BackupConfigChanged

        AddDpControl(New valrevexAlert(10, "BackupConfig", 0, AddressOf OnActiveConfigChanged), 1)   'BackupConfigChanged
        AddDpControl(New valrevexAlert(10, "AllowConfigTwo", 0, AddressOf OnAllowConfigTwoAlert), 1)  'BackupConfigChanged

        AddDpControl(New valrevexAlert(10, "BackupConfig", 0, AddressOf OnActiveConfigChanged), 2)   'BackupConfigChanged
        AddDpControl(New valrevexAlert(10, "AllowConfigTwo", 0, AddressOf OnAllowConfigTwoAlert), 2)  'BackupConfigChanged

        AddDpControl(New valrevexAlert(10, "BackupConfig", 0, AddressOf OnActiveConfigChanged), 3)   'BackupConfigChanged
        AddDpControl(New valrevexAlert(10, "AllowConfigTwo", 0, AddressOf OnAllowConfigTwoAlert), 3)  'BackupConfigChanged


        AddDpControl(New valrevexAlert(10, "BackupConfig", 0, AddressOf OnActiveConfigChanged), 4)   'BackupConfigChanged
        AddDpControl(New valrevexAlert(10, "AllowConfigTwo", 0, AddressOf OnAllowConfigTwoAlert), 4)  'BackupConfigChanged

        AddDpControl(New valrevexAlert(10, "BackupConfig", 0, AddressOf OnActiveConfigChanged), 5)   'BackupConfigChanged
        AddDpControl(New valrevexAlert(10, "AllowConfigTwo", 0, AddressOf OnAllowConfigTwoAlert), 5)  'BackupConfigChanged

        AddDpControl(New valrevexAlert(10, "BackupConfig", 0, AddressOf OnActiveConfigChanged), 6)   'BackupConfigChanged
        AddDpControl(New valrevexAlert(10, "AllowConfigTwo", 0, AddressOf OnAllowConfigTwoAlert), 6)  'BackupConfigChanged

        AddDpControl(New valrevexAlert(10, "BackupConfig", 0, AddressOf OnActiveConfigChanged), 8)   'BackupConfigChanged
        AddDpControl(New valrevexAlert(10, "AllowConfigTwo", 0, AddressOf OnAllowConfigTwoAlert), 8)  'BackupConfigChanged

        AddDpControl(New valrevexAlert(10, "BackupConfig", 0, AddressOf OnActiveConfigChanged), 7)  'BackupConfigChanged
        AddDpControl(New valrevexAlert(10, "AllowConfigTwo", 0, AddressOf OnAllowConfigTwoAlert), 7)  'BackupConfigChanged

        'Enum -1 + 2 is the position of the CBW tab on the unit tab control,
        'this is how we grab them.
        For i = 0 To 15
            ' For each of the 16 Sts3_Type items, one alert goes to collection 2 with the main
            ' handler and one to collection 8 with the backup handler. This way item i is watched
            ' from both pages.
            AddDpControl(New valrevexAlert(2, "Sts3_Type", i, AddressOf OnSts3TypeMainAlert), 2)
            AddDpControl(New valrevexAlert(8, "Sts3_Type", i, AddressOf OnSts3TypeBackupAlert), 8)
        Next

        For i = 0 To 3
            ' Only items 0 to 3 of Sts3_Type are watched in collection 5, through a separate error
            ' handler.
            AddDpControl(New valrevexAlert(4, "Sts3_Type", i, AddressOf OnSts3TypeErrorAlert), 5)
        Next

        For i = 0 To 11
            ' Each of the 12 Sts1TypeIsBulk items is registered three times: in collection 5 for
            ' the type-change handler, and in collections 2 and 8 for the main and backup
            ' handlers.
            AddDpControl(New valrevexAlert(4, "Sts1TypeIsBulk", i, AddressOf OnStsTypeChangedAlert), 5)
            AddDpControl(New valrevexAlert(2, "Sts1TypeIsBulk", i, AddressOf OnSts1TypeMainAlert), 2)
            AddDpControl(New valrevexAlert(8, "Sts1TypeIsBulk", i, AddressOf OnSts1TypeBackupAlert), 8)
        Next


        ' iCounter is the page's position in MainTabControl and doubles as the collection index,
        ' so reordering pages in the designer changes which branch below handles a page.
        Dim iCounter As Integer = 0
        For Each tbpPage1 As TabPage In MainTabControl.TabPages
            Select Case iCounter

                Case 1 'STS-1 Page
                    ' The STS-1 branch ignores the page's own controls and walks StsTabControl's
                    ' pages instead, registering controls at three nesting levels below each of
                    ' those pages.
                    For Each tbpPage As TabPage In StsTabControl.TabPages
                        For Each item1 As Control In tbpPage.Controls
                            AddDpControl(item1, iCounter)
                            For Each item3 As Control In item1.Controls
                                AddDpControl(item3, iCounter)
                                For Each item4 As Control In item3.Controls
                                    AddDpControl(item4, iCounter)
                                Next
                            Next
                        Next
                    Next

                Case 2 'Cbw
                    ' The CBW page registers six named status controls directly, then the main
                    ' TSI's children and grandchildren.
                    AddDpControl(CbwStatusA, iCounter)
                    AddDpControl(CbwStatusB, iCounter)
                    AddDpControl(CbwStatusC, iCounter)
                    AddDpControl(CbwStatusD, iCounter)
                    AddDpControl(CbwStatusE, iCounter)
                    AddDpControl(CbwStatusF, iCounter)
                    For Each item1 As Control In TsiMain.Controls
                        AddDpControl(item1, iCounter)
                        For Each item3 As Control In item1.Controls
                            AddDpControl(item3, iCounter)
                        Next
                    Next
                    ' A new commit object is kept in m_Commit and added to collection 2 after the
                    ' TSI controls.
                    m_Commit = New valrevexCommit(2, 0)
                    AddDpControl(m_Commit, iCounter)
                Case 8 'Backup TSI
                    ' backupTab counts BackupTabs pages by position: 0 is handled as the STS
                    ' pages, 1 as the TSI, and any later page as CBW.
                    Dim backupTab As Integer = 0
                    For Each tpPage As TabPage In BackupTabs.TabPages
                        Select Case backupTab
                            Case 1 'TSI
                                For Each item1 As Control In TsiBackup.Controls
                                    AddDpControl(item1, iCounter)
                                    For Each item3 As Control In item1.Controls
                                        AddDpControl(item3, iCounter)
                                    Next
                                Next
                            Case 0 'STSs
                                ' A page's direct children are not registered here; only their
                                ' children and grandchildren are. For page > group box > combo
                                ' box, the combo box and its own child controls are registered,
                                ' but the group box is not.
                                For Each tpNPage As TabPage In StsBackupTabControl.TabPages
                                    For Each item As Control In tpNPage.Controls
                                        For Each item1 As Control In item.Controls
                                            AddDpControl(item1, iCounter)
                                            For Each item2 As Control In item1.Controls
                                                AddDpControl(item2, iCounter)
                                            Next
                                        Next
                                    Next
                                Next
                            Case Else ' CBW 
                                ' Other backup pages register only the page's grandchildren, one
                                ' level inside each container.
                                For Each item As Control In tpPage.Controls
                                    For Each item1 As Control In item.Controls
                                        AddDpControl(item1, iCounter)
                                    Next
                                Next
                        End Select
                        backupTab += 1
                    Next
                Case 7
                    ' CRC failure alerts for both packages cover items 0, 1 and 2, while the
                    ' version and subversion alerts below use item 0 only.
                    For i = 0 To 2
                        AddDpControl(New valrevexAlert(12, "Package1CRCfailed", i, AddressOf OnPackage1CRCFailedAlert), 7)
                        AddDpControl(New valrevexAlert(12, "Package2CRCfailed", i, AddressOf OnPackage2CRCFailedAlert), 7)
                    Next

                    AddDpControl(New valrevexAlert(11, "Package1_Version", 0, AddressOf OnPackage1VersionAlert), 7)
                    AddDpControl(New valrevexAlert(11, "Package2_Version", 0, AddressOf OnPackage2VersionAlert), 7)

                    AddDpControl(New valrevexAlert(11, "Package1_Subversion", 0, AddressOf OnPackage1SubVersionAlert), 7)
                    AddDpControl(New valrevexAlert(11, "Package2_Subversion", 0, AddressOf OnPackage2SubVersionAlert), 7)

                    ' After the alerts, this page's controls are registered at the second and
                    ' third nesting levels.
                    For Each item As Control In tbpPage1.Controls
                        For Each item1 As Control In item.Controls
                            AddDpControl(item1, iCounter)
                            For Each item2 As Control In item1.Controls
                                AddDpControl(item2, iCounter)
                            Next
                        Next
                    Next
                Case Else
                    ' Any other page, such as positions 0 and 3 to 6, registers only controls one
                    ' container deep, e.g. a combo box inside a group box; controls placed
                    ' directly on the page are skipped.
                    For Each item As Control In tbpPage1.Controls
                        For Each item1 As Control In item.Controls
                            AddDpControl(item1, iCounter)
                        Next
                    Next
            End Select
            iCounter += 1
        Next

        'Here we add the event handlers for the traumatic arrival
        'Of the TSI control placed in EVERY page quick design
        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
        ' Handlers are attached only after every collection is filled. Both TSI controls share
        ' TransferError and OnTSIEdited, so those handlers receive events from either one.
        AddHandler TsiMain.PassError, AddressOf TransferError
        AddHandler TsiBackup.PassError, AddressOf TransferError
        AddHandler TsiMain.CommittedChange, AddressOf OnTSIEdited
        AddHandler TsiBackup.CommittedChange, AddressOf OnTSIEdited
    End Sub

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Detaching the same five handlers added in the constructor drops the references these
        ' controls' events hold back to this screen.
        If disposing Then
            'Here we remove the event handlers for the traumatic arrival
            'Of the TSI control placed in EVERY page quick design
            RemoveHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
            RemoveHandler TsiMain.PassError, AddressOf TransferError
            RemoveHandler TsiBackup.PassError, AddressOf TransferError
            RemoveHandler TsiMain.CommittedChange, AddressOf OnTSIEdited
            RemoveHandler TsiBackup.CommittedChange, AddressOf OnTSIEdited
            ' Unit is cleared only on the disposing path, before the component container is
            ' disposed and released.
            Unit = Nothing
            If Not (components Is Nothing) Then
                components.Dispose()
                components = Nothing
            End If
        End If
        ' The base Dispose runs on both paths, after the local cleanup.
        MyBase.Dispose(disposing)
    End Sub

#End Region



#Region "Public Members"
    Friend WithEvents tabUnit As System.Windows.Forms.TabPage
    Friend WithEvents grbSync As System.Windows.Forms.GroupBox
    Friend WithEvents grbSonet As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' The constructor's branches depend on pages staying at positions 1, 2, 7 and 8 of this tab
    ''' control, since position selects both the walk and the collection.
    ''' </summary>
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents grbTrace As System.Windows.Forms.GroupBox
    Friend WithEvents grbSSM As System.Windows.Forms.GroupBox
    Friend WithEvents TraceRcv As valrevexTextBox
    Friend WithEvents SsmInternal As valrevexComboBox
    Friend WithEvents Clk2kAdvance As valrevexComboBox
    Friend WithEvents SyncType As valrevexComboBox
    Friend WithEvents SyncPriority As valrevexComboBox
    Friend WithEvents lblSignalStatus As valrevexHeader
    Friend WithEvents SignalStatus As valrevexLabel
    Friend WithEvents UnitStatus As valrevexLabel
    Friend WithEvents lblClk2kAdvance As valrevexHeader
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents lblUnitStatus As valrevexHeader
    Friend WithEvents lblSyncType As valrevexHeader
    Friend WithEvents lblSyncPriority As valrevexHeader
    Friend WithEvents lblSsmReceive As valrevexHeader
    Friend WithEvents SsmTransmit As valrevexLabel
    Friend WithEvents lblSsmTransmit As valrevexHeader
    Friend WithEvents SsmReceive As valrevexLabel
    Friend WithEvents lblSsmInternal As valrevexHeader
    Friend WithEvents TraceXmt As valrevexLabel
    Friend WithEvents lblTraceRcv As valrevexHeader
    Friend WithEvents lblTraceXmt As valrevexHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents B1History As System.Windows.Forms.ListView
    Friend WithEvents grpB1Hist As System.Windows.Forms.GroupBox
    Friend WithEvents lblB1BerThreshold As valrevexHeader

    Friend WithEvents B1BerThreshold As valrevexComboBox
    Friend WithEvents lblPmDataClear As valrevexHeader
    Friend WithEvents PmDataClear As valrevexComboBox
    Friend WithEvents CvPt As valrevexLabel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CvLfe As valrevexLabel
    Friend WithEvents BerLfe As valrevexLabel
    Friend WithEvents SesL As valrevexLabel
    Friend WithEvents EsL As valrevexLabel
    Friend WithEvents SesS As valrevexLabel
    Friend WithEvents EsS As valrevexLabel
    Friend WithEvents CvL As valrevexLabel
#End Region
End Class
