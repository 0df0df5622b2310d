' Builds a tabbed unit screen and wires its data points to it. The constructor first sizes one
' control collection per main tab. It then registers named alert callbacks, and walks each tab's
' control tree to file its controls under that tab's position. The private fields at the end hold
' the screen's alarm, frequency, SsmRcv and configuration state, with their starting values. The
' tab-change handler is attached last, once every collection has been filled.
Imports ValrevexControls
Imports VALREVEX

Partial Public Class STM1cbw

    Public Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Both slots of the two-element SsmRcv array start as empty strings, so reading slot 0 or
        ' 1 never yields Nothing before an alert arrives.
        Dim i As Integer
        For i = 0 To 1
            m_SsmRcvArray(i) = ""
        Next

        ' Add any initialization after the InitializeComponent() call.
        SetCollectionsNumber(MainTabControl.TabPages.Count)
        AddDpControl(New valrevexAlert(1, "OpticLevelAlarm", 0, AddressOf OnOpticLevelAlarmAlert), 0)
        AddDpControl(New valrevexAlert(1, "OpticLevelFailAlarm", 0, AddressOf OnOpticLevelFailAlert), 0)
        AddDpControl(New valrevexAlert(1, "LineFreqStatus", 0, AddressOf OnLineFreqChanged), 0)
        AddDpControl(New valrevexAlert(1, "CompFreqStatus", 0, AddressOf OnCompFreqChanged), 0)
        AddDpControl(New valrevexAlert(2, "NmsModeSoh", 0, AddressOf OnNmsModeChanged), 0)

        ' The two SsmRcv alerts differ only by their third argument, 0 and 1, which matches the
        ' two array slots.
        For i = 0 To 1
            AddDpControl(New valrevexAlert(1, "SsmRcv", i, AddressOf OnSsmRcvAlert), 0)
        Next
        AddDpControl(New valrevexAlert(1, "SfpOption", 0, AddressOf OnSfpOptionAlert), 0)
        AddDpControl(New valrevexAlert(1, "FirmwareVersion", 0, AddressOf OnFirmwareVerAlert), 0)
        ' The BackupConfig and AllowConfigTwo pair is registered into each of collections 0
        ' through 7, so every one of those collections carries its own copy of both alerts.
        AddDpControl(New valrevexAlert(9, "BackupConfig", 0, AddressOf OnActiveConfigChanged), 0)
        AddDpControl(New valrevexAlert(9, "AllowConfigTwo", 0, AddressOf OnAllowConfigTwoAlert), 0)
        AddDpControl(New valrevexAlert(9, "BackupConfig", 0, AddressOf OnActiveConfigChanged), 1)
        AddDpControl(New valrevexAlert(9, "AllowConfigTwo", 0, AddressOf OnAllowConfigTwoAlert), 1)
        AddDpControl(New valrevexAlert(9, "BackupConfig", 0, AddressOf OnActiveConfigChanged), 2)
        AddDpControl(New valrevexAlert(9, "AllowConfigTwo", 0, AddressOf OnAllowConfigTwoAlert), 2)
        AddDpControl(New valrevexAlert(9, "BackupConfig", 0, AddressOf OnActiveConfigChanged), 3)
        AddDpControl(New valrevexAlert(9, "AllowConfigTwo", 0, AddressOf OnAllowConfigTwoAlert), 3)
        AddDpControl(New valrevexAlert(9, "BackupConfig", 0, AddressOf OnActiveConfigChanged), 4)
        AddDpControl(New valrevexAlert(9, "AllowConfigTwo", 0, AddressOf OnAllowConfigTwoAlert), 4)
        AddDpControl(New valrevexAlert(9, "BackupConfig", 0, AddressOf OnActiveConfigChanged), 5)
        AddDpControl(New valrevexAlert(9, "AllowConfigTwo", 0, AddressOf OnAllowConfigTwoAlert), 5)
        AddDpControl(New valrevexAlert(9, "BackupConfig", 0, AddressOf OnActiveConfigChanged), 6)
        AddDpControl(New valrevexAlert(9, "AllowConfigTwo", 0, AddressOf OnAllowConfigTwoAlert), 6)
        AddDpControl(New valrevexAlert(9, "BackupConfig", 0, AddressOf OnActiveConfigChanged), 7)
        AddDpControl(New valrevexAlert(9, "AllowConfigTwo", 0, AddressOf OnAllowConfigTwoAlert), 7)

        ' index follows the position of tabpage in the loop and advances once per tab in every
        ' Case, so the third tab's controls land in collection 2.
        Dim index As Integer = 0
        Dim tabpage As TabPage
        Dim control As Control
        Dim backuptab As TabPage
        Dim gb1, gb2, gb3, gb4 As Control

        For Each tabpage In Me.MainTabControl.TabPages
            Select Case index
                ' Tab 2 registers only its top-level controls.
                Case 2
                    For Each control In tabpage.Controls
                        AddDpControl(control, index)
                    Next
                ' Tab 7 skips its own controls and walks every page of BackupTabs instead,
                ' registering each control on those pages and each child of those controls, all
                ' under collection 7.
                Case 7
                    For Each backuptab In Me.BackupTabs.TabPages
                        For Each gb3 In backuptab.Controls
                            AddDpControl(gb3, index)
                            For Each gb4 In gb3.Controls
                                AddDpControl(gb4, index)
                            Next
                        Next
                    Next
                ' Every other tab registers only the second level, the children of each top-level
                ' control such as a group box's contents, and not the top-level control itself.
                Case Else
                    For Each gb1 In tabpage.Controls
                        For Each gb2 In gb1.Controls
                            AddDpControl(gb2, index)
                        Next
                    Next
            End Select
            index += 1
        Next
        ' The handler is attached after all registration, so selection changes made during
        ' construction do not reach it.
        AddHandler Me.MainTabControl.SelectedIndexChanged, AddressOf Me.MainTabControl_SelectedIndexChanged
    End Sub

#Region "Privates"
    Private m_OpticLevelAlarm As Boolean = False
    Private m_OpticLevelFailAlarm As Boolean = False
    Private m_LineFreqStatus As String = ""
    Private m_CompFreqStatus As String = ""
    Private m_SsmRcvArray(1) As String
    ''' <summary>
    ''' This flag defaults to True, unlike the other flags here.
    ''' </summary>
    Private m_AllowConfigTwo As Boolean = True
    Private m_BackupAllowed As Boolean = False
    Private m_ActiveConfigPasted As Boolean = False
    Private m_SfpOption As Integer = 0
    Private m_FlashVersion As Integer = 0
#End Region
End Class
