' Builds a unit screen with a main and a backup status panel. It links one parent-info object to
' each of TsiMain and TsiBackup and clears the cached SsmRcv strings. It then sizes the per-tab
' collections from the main tab count and calls AddDpControl to register value alerts and child
' controls, each under the index of the main tab it belongs to. Finally it attaches the tab-change
' handler and sends both panels' PassError events to TransferError.
Imports System.Windows.Forms
Imports Defs
Imports ValrevexControls

Partial Public Class OC12b
    Inherits UnitBaseControl

    Private m_OpticLevelAlarm As Boolean = False
    Private m_OpticLevelFailAlarm As Boolean = False
    Private m_LineFreqStatus As String = ""
    Private m_CompFreqStatus As String = ""
    ''' <summary>
    ''' Each of these objects is given to one panel in the constructor, so the panel and this
    ''' control hold the same instance.
    ''' </summary>
    Private m_StsTypeMain As Global.VALREVEX.CParentInfo = New Global.VALREVEX.CParentInfo()
    Private m_StsTypeBackup As Global.VALREVEX.CParentInfo = New Global.VALREVEX.CParentInfo()
    ''' <summary>
    ''' Upper bound 5 gives six slots, indices 0 to 5, one for each SsmRcv alert registered below.
    ''' </summary>
    Private m_SsmRcvArray(5) As String
    Private m_Local As Boolean = False
    Private m_AllowConfigTwo As Boolean = True
    Private m_BackupAllowed As Boolean = False
    Private m_ActiveConfigPasted As Boolean = False

    Public Sub New()
        InitializeComponent()
        ' These assignments must follow InitializeComponent, because TsiMain and TsiBackup are
        ' created there.
        TsiMain.ParentInfo = m_StsTypeMain
        TsiBackup.ParentInfo = m_StsTypeBackup

        Dim tabIdx As Integer

        ' Every slot starts as an empty string rather than Nothing, so string operations on it
        ' work before any SsmRcv alert arrives.
        For i As Integer = 0 To 5
            m_SsmRcvArray(i) = ""
        Next

        m_OpticLevelAlarm = False
        m_OpticLevelFailAlarm = False

        ' Runs before any AddDpControl call; the second argument of every later call is a main tab
        ' index, and the calls below use indices 0 through 7.
        SetCollectionsNumber(MainTabControl.TabPages.Count)

        ' The four alerts on tab 0 send OpticLevelAlarm, OpticLevelFailAlarm, LineFreqStatus and
        ' CompFreqStatus to their own handlers.
        AddDpControl(New valrevexAlert(1, "OpticLevelAlarm", 0, New ValueAlert(AddressOf OnOpticLevelAlarmAlert)), 0)
        AddDpControl(New valrevexAlert(1, "OpticLevelFailAlarm", 0, New ValueAlert(AddressOf OnOpticLevelFailAlert)), 0)
        AddDpControl(New valrevexAlert(1, "LineFreqStatus", 0, New ValueAlert(AddressOf OnLineFreqChanged)), 0)
        AddDpControl(New valrevexAlert(1, "CompFreqStatus", 0, New ValueAlert(AddressOf OnCompFreqChanged)), 0)
        ' Each of tabs 0 through 7 gets its own pair of BackupConfig and AllowConfigTwo alert
        ' objects, all bound to the same two handlers.
        AddDpControl(New valrevexAlert(11, "BackupConfig", 0, New ValueAlert(AddressOf OnActiveConfigChanged)), 0)
        AddDpControl(New valrevexAlert(11, "AllowConfigTwo", 0, New ValueAlert(AddressOf OnAllowConfigTwoAlert)), 0)
        AddDpControl(New valrevexAlert(11, "BackupConfig", 0, New ValueAlert(AddressOf OnActiveConfigChanged)), 1)
        AddDpControl(New valrevexAlert(11, "AllowConfigTwo", 0, New ValueAlert(AddressOf OnAllowConfigTwoAlert)), 1)
        AddDpControl(New valrevexAlert(11, "BackupConfig", 0, New ValueAlert(AddressOf OnActiveConfigChanged)), 2)
        AddDpControl(New valrevexAlert(11, "AllowConfigTwo", 0, New ValueAlert(AddressOf OnAllowConfigTwoAlert)), 2)
        AddDpControl(New valrevexAlert(11, "BackupConfig", 0, New ValueAlert(AddressOf OnActiveConfigChanged)), 3)
        AddDpControl(New valrevexAlert(11, "AllowConfigTwo", 0, New ValueAlert(AddressOf OnAllowConfigTwoAlert)), 3)
        AddDpControl(New valrevexAlert(11, "BackupConfig", 0, New ValueAlert(AddressOf OnActiveConfigChanged)), 4)
        AddDpControl(New valrevexAlert(11, "AllowConfigTwo", 0, New ValueAlert(AddressOf OnAllowConfigTwoAlert)), 4)
        AddDpControl(New valrevexAlert(11, "BackupConfig", 0, New ValueAlert(AddressOf OnActiveConfigChanged)), 5)
        AddDpControl(New valrevexAlert(11, "AllowConfigTwo", 0, New ValueAlert(AddressOf OnAllowConfigTwoAlert)), 5)
        AddDpControl(New valrevexAlert(11, "BackupConfig", 0, New ValueAlert(AddressOf OnActiveConfigChanged)), 6)
        AddDpControl(New valrevexAlert(11, "AllowConfigTwo", 0, New ValueAlert(AddressOf OnAllowConfigTwoAlert)), 6)
        AddDpControl(New valrevexAlert(11, "BackupConfig", 0, New ValueAlert(AddressOf OnActiveConfigChanged)), 7)
        AddDpControl(New valrevexAlert(11, "AllowConfigTwo", 0, New ValueAlert(AddressOf OnAllowConfigTwoAlert)), 7)

        ' Twelve StsTypeIsBulk indices, 0 to 11. Tabs 5 and 2 send them to the main handler, using
        ' first arguments 7 and 5; tab 7 sends them to the backup handler, using 10.
        For j As Integer = 0 To 11
            AddDpControl(New valrevexAlert(7, "StsTypeIsBulk", j, New ValueAlert(AddressOf OnStsTypeMainAlert)), 5)
            AddDpControl(New valrevexAlert(5, "StsTypeIsBulk", j, New ValueAlert(AddressOf OnStsTypeMainAlert)), 2)
            AddDpControl(New valrevexAlert(10, "StsTypeIsBulk", j, New ValueAlert(AddressOf OnStsTypeBackupAlert)), 7)
        Next

        ' Six SsmRcv alerts on tab 0, index k matching slot k of m_SsmRcvArray.
        For k As Integer = 0 To 5
            AddDpControl(New valrevexAlert(1, "SsmRcv", k, New ValueAlert(AddressOf OnSsmRcvAlert)), 0)
        Next

        ' tabIdx counts pages in TabPages order, so it always equals the current page's index.
        tabIdx = 0
        For Each page As System.Windows.Forms.TabPage In MainTabControl.TabPages
            Select Case tabIdx
                Case 2
                    ' Tab 2 does not walk its page. It registers the six CbwStatus controls and
                    ' then TsiMain's children and grandchildren.
                    AddDpControl(CbwStatusA, tabIdx)
                    AddDpControl(CbwStatusB, tabIdx)
                    AddDpControl(CbwStatusC, tabIdx)
                    AddDpControl(CbwStatusD, tabIdx)
                    AddDpControl(CbwStatusE, tabIdx)
                    AddDpControl(CbwStatusF, tabIdx)
                    For Each ctrl As System.Windows.Forms.Control In TsiMain.Controls
                        AddDpControl(ctrl, tabIdx)
                        For Each subCtrl As System.Windows.Forms.Control In ctrl.Controls
                            AddDpControl(subCtrl, tabIdx)
                        Next
                    Next
                Case 7
                    ' backupIdx counts BackupTabs pages, but every control found here is
                    ' registered under main tab 7.
                    Dim backupIdx As Integer = 0
                    For Each backupPage As System.Windows.Forms.TabPage In BackupTabs.TabPages
                        Select Case backupIdx
                            ' Backup page 1 takes TsiBackup's children and grandchildren, like
                            ' TsiMain on tab 2.
                            Case 1
                                For Each ctrl As System.Windows.Forms.Control In TsiBackup.Controls
                                    AddDpControl(ctrl, tabIdx)
                                    For Each subCtrl As System.Windows.Forms.Control In ctrl.Controls
                                        AddDpControl(subCtrl, tabIdx)
                                    Next
                                Next
                            Case Else
                                ' Other backup pages register only grandchildren, so each page's
                                ' direct children are skipped.
                                For Each ctrl As System.Windows.Forms.Control In backupPage.Controls
                                    For Each subCtrl As System.Windows.Forms.Control In ctrl.Controls
                                        AddDpControl(subCtrl, tabIdx)
                                    Next
                                Next
                        End Select
                        backupIdx += 1
                    Next
                Case Else
                    ' All remaining tabs register only controls two levels below the page; the
                    ' page's direct children themselves are not added.
                    For Each ctrl As System.Windows.Forms.Control In page.Controls
                        For Each subCtrl As System.Windows.Forms.Control In ctrl.Controls
                            AddDpControl(subCtrl, tabIdx)
                        Next
                    Next
            End Select
            tabIdx += 1
        Next

        ' Handlers are attached only after all registrations are done.
        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
        AddHandler TsiMain.PassError, AddressOf TransferError
        AddHandler TsiBackup.PassError, AddressOf TransferError
    End Sub
End Class
