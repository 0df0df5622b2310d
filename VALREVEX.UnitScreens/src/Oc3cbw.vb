' Builds a unit screen on top of UnitBaseControl by registering datapoint watchers and screen
' controls into per-tab collections. The constructor sizes the collections from the main tab
' count. It then adds named value alerts, each bound to a handler method. Next it walks every main
' tab page and registers that page's controls into the collection whose index matches the page's
' position. Finally it subscribes to tab selection changes. The fields keep alarm, frequency, SFP,
' firmware and backup settings that the screen shares across calls.
Option Strict On
Option Explicit On
Imports ValrevexControls.FastImageControl
Imports ValrevexControls.ValrevexButton
Imports ValrevexControls.ColoursConst

Partial Public Class OC3cbw
    Inherits UnitBaseControl

    ''' <summary>
    ''' Every state field starts False, zero or an empty string, except m_AllowConfigTwo, which
    ''' starts True.
    ''' </summary>
    Private m_OpticLevelAlarm As Boolean = False
    Private m_OpticLevelFailAlarm As Boolean = False
    ''' <summary>
    ''' Holds three flags, indices 0 to 2, one for each StsTypeIsBulk index registered in the
    ''' constructor.
    ''' </summary>
    Private m_StsTypeArray(2) As Boolean
    Private m_LineFreqStatus As String = ""
    Private m_CompFreqStatus As String = ""
    Private m_AllowConfigTwo As Boolean = True
    Private m_BackupAllowed As Boolean = False
    Private m_FlashVersion As Integer = 0
    Private m_SfpOption As Integer = 0
    Private m_SfpLongDistance As Integer = 0
    Private m_ActiveConfigPasted As Boolean = False

    Public Sub New()
        MyBase.New()
        InitializeComponent()

        ' Initialize private attributes
        For Cnt As Integer = 0 To 2
            ' Sets all three flags to False, the same value the array already holds when it is
            ' created.
            m_StsTypeArray(Cnt) = False
        Next
        m_OpticLevelAlarm = False
        m_OpticLevelFailAlarm = False

        ' Define the number of the different Device collections
        SetCollectionsNumber(MainTabControl.TabPages.Count)


        ' The second argument to AddDpControl picks the collection. These device-wide alerts all
        ' go into collection 0.
        AddDpControl(New valrevexAlert(1, "OpticLevelAlarm", 0, New ValueAlert(AddressOf OnOpticLevelAlarmAlert)), 0)
        AddDpControl(New valrevexAlert(1, "OpticLevelFailAlarm", 0, New ValueAlert(AddressOf OnOpticLevelFailAlert)), 0)
        AddDpControl(New valrevexAlert(1, "LineFreqStatus", 0, New ValueAlert(AddressOf OnLineFreqChanged)), 0)
        AddDpControl(New valrevexAlert(1, "CompFreqStatus", 0, New ValueAlert(AddressOf OnCompFreqChanged)), 0)
        AddDpControl(New valrevexAlert(1, "SfpOption", 0, New ValueAlert(AddressOf OnSfpOptionAlert)), 0)
        AddDpControl(New valrevexAlert(1, "FirmwareVersion", 0, New ValueAlert(AddressOf OnFirmwareVerAlert)), 0)
        AddDpControl(New valrevexAlert(10, "SfpLongDistance", 0, New ValueAlert(AddressOf OnSftDistChanged)), 0)

        ' this attributes are there for the Backup Tabs...only for the OC3cbw
        AddDpControl(New valrevexAlert(9, "BackupConfig", 0, New ValueAlert(AddressOf OnActiveConfigChanged)), 0)
        ' BackupConfig and AllowConfigTwo are registered the same way into each collection from 0
        ' through 7, so every tab's collection carries both alerts with the same handlers.
        AddDpControl(New valrevexAlert(9, "AllowConfigTwo", 0, New ValueAlert(AddressOf OnAllowConfigTwoAlert)), 0)

        AddDpControl(New valrevexAlert(9, "BackupConfig", 0, New ValueAlert(AddressOf OnActiveConfigChanged)), 1)
        AddDpControl(New valrevexAlert(9, "AllowConfigTwo", 0, New ValueAlert(AddressOf OnAllowConfigTwoAlert)), 1)

        AddDpControl(New valrevexAlert(9, "BackupConfig", 0, New ValueAlert(AddressOf OnActiveConfigChanged)), 2)
        AddDpControl(New valrevexAlert(9, "AllowConfigTwo", 0, New ValueAlert(AddressOf OnAllowConfigTwoAlert)), 2)

        AddDpControl(New valrevexAlert(9, "BackupConfig", 0, New ValueAlert(AddressOf OnActiveConfigChanged)), 3)
        AddDpControl(New valrevexAlert(9, "AllowConfigTwo", 0, New ValueAlert(AddressOf OnAllowConfigTwoAlert)), 3)

        AddDpControl(New valrevexAlert(9, "BackupConfig", 0, New ValueAlert(AddressOf OnActiveConfigChanged)), 4)
        AddDpControl(New valrevexAlert(9, "AllowConfigTwo", 0, New ValueAlert(AddressOf OnAllowConfigTwoAlert)), 4)

        AddDpControl(New valrevexAlert(9, "BackupConfig", 0, New ValueAlert(AddressOf OnActiveConfigChanged)), 5)
        AddDpControl(New valrevexAlert(9, "AllowConfigTwo", 0, New ValueAlert(AddressOf OnAllowConfigTwoAlert)), 5)

        AddDpControl(New valrevexAlert(9, "BackupConfig", 0, New ValueAlert(AddressOf OnActiveConfigChanged)), 6)
        AddDpControl(New valrevexAlert(9, "AllowConfigTwo", 0, New ValueAlert(AddressOf OnAllowConfigTwoAlert)), 6)

        AddDpControl(New valrevexAlert(9, "BackupConfig", 0, New ValueAlert(AddressOf OnActiveConfigChanged)), 7)
        AddDpControl(New valrevexAlert(9, "AllowConfigTwo", 0, New ValueAlert(AddressOf OnAllowConfigTwoAlert)), 7)

        ' Sts type
        For StsCnt As Integer = 0 To 2
            ' The same datapoint name is registered three times with indices 0, 1 and 2, and all
            ' three go into collection 5 only.
            AddDpControl(New valrevexAlert(2, "StsTypeIsBulk", StsCnt, New ValueAlert(AddressOf OnStsTypeChangedAlert)), 5)
        Next

        ' Add Datapoint controls for each page
        Dim Idx As Integer = 0

        ' Idx follows the tab order, so the n-th page feeds collection n. This keeps it inside the
        ' count passed to SetCollectionsNumber.
        For Each ctrlTab As TabPage In MainTabControl.TabPages

            Select Case Idx
                ' Page 2 registers only its direct controls, not their children.
                Case 2
                    For Each ctl As Control In ctrlTab.Controls
                        AddDpControl(ctl, Idx)
                    Next

                ' Page 7 skips its own controls and walks the pages of BackupTabs instead. Each
                ' control there is registered, followed by its direct children.
                Case 7
                    For Each ctrlPage As TabPage In BackupTabs.TabPages
                        For Each ctl As Control In ctrlPage.Controls
                            AddDpControl(ctl, Idx)
                            For Each ctlChild As Control In ctl.Controls
                                AddDpControl(ctlChild, Idx)
                            Next
                        Next

                    Next

                ' All other pages register only the second level: the children inside each
                ' top-level control, and not the top-level controls themselves.
                Case Else
                    For Each objControl As Control In ctrlTab.Controls
                        For Each objChild As Control In objControl.Controls
                            AddDpControl(objChild, Idx)
                        Next
                    Next

            End Select
            ' Idx is raised after the Select, so the case tests see the page's zero-based
            ' position.
            Idx += 1
        Next

        ' Add handles events

        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged

    End Sub

End Class
