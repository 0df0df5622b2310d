' Builds the STM4 unit screen by registering data-point alerts and form controls into numbered
' collections, one collection per tab of MainTabControl. The constructor sizes the collections
' from the tab count, then registers alerts that route named values, some indexed, to handler
' callbacks. It then walks every tab and registers its controls under that tab's position. The
' tab-change handler is attached last, after every registration is done.
Option Strict Off
Option Explicit On

Imports valrevexObjects

Partial Public Class STM4
    Inherits UnitBaseControl

#Region "#### NETWORK TRACE VARIABLES AND CONSTANTS ####"
    Private m_OpticLevelAlarm As Boolean = False
    Private m_OpticLevelFailAlarm As Boolean = False
    Private m_LineFreqStatus As String = ""
    Private m_CompFreqStatus As String = ""
    ''' <summary>
    ''' VB array bounds are inclusive, so this holds five slots, 0 to 4. That matches the five
    ''' SsmRcv alerts registered below.
    ''' </summary>
    Dim m_SsmRcvArray(4) As String
    Private m_FlashVersion As Integer = 0
    Private m_AllowConfigTwo As Boolean = True
    Private m_BackupAllowed As Boolean = False
    Private m_ActiveConfigPasted As Boolean = False
    Dim m_NmsModeAlert As valrevexAlert
#End Region

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        m_OpticLevelAlarm = False
        m_OpticLevelFailAlarm = False
        ' String array elements start as Nothing, so each slot is set to an empty string before
        ' any SsmRcv alert can fill it.
        For i As Integer = 0 To 4
            m_SsmRcvArray(i) = ""
        Next

        ' This runs before any AddDpControl call. Every collection index passed later, including
        ' the per-tab counter, is a tab position, so the tab count sets how many collections
        ' exist.
        SetCollectionsNumber(Me.MainTabControl.TabPages.Count)
        AddDpControl(New valrevexAlert(1, "OpticLevelAlarm", 0, AddressOf OnOpticLevelAlarmAlert), 0)
        AddDpControl(New valrevexAlert(1, "OpticLevelFailAlarm", 0, AddressOf OnOpticLevelFailAlert), 0)
        AddDpControl(New valrevexAlert(1, "LineFreqStatus", 0, AddressOf OnLineFreqChanged), 0)
        AddDpControl(New valrevexAlert(1, "CompFreqStatus", 0, AddressOf OnCompFreqChanged), 0)
        ' Se cambia todas las Funcionalidades del modo NMS (Network Managament System) las cuales
        ' se verificarán en la función MainTabControl_SelectedIndexChanged del archivo 
        ' STM4.module.vb
        m_NmsModeAlert = New valrevexAlert(1, "NmsModeSoh", 0, AddressOf OnNmsModeChanged)
        ' Unlike the other alerts, this one is also kept in a field, so the instance stays
        ' reachable after registration.
        AddDpControl(m_NmsModeAlert, 0)

        'STM4.PWall
        For j As Integer = 0 To 3
            ' Registers four VC4Bypass alerts, for indexes 0 to 3, all in collection 5.
            AddDpControl(New valrevexAlert(4, "VC4Bypass", j, AddressOf OnBypassStatusAlert), 5)
        Next
        For i As Integer = 0 To 4
            ' Registers one alert per index 0 to 4, all in collection 0.
            AddDpControl(New valrevexAlert(1, "SsmRcv", i, AddressOf OnSsmRcvAlert), 0)
            'Apra main Tabcontrol
        Next
        AddDpControl(New valrevexAlert(1, "FirmwareVersion", 0, AddressOf OnFirmwareVerAlert), 0)

        'Apra Backup config Tabcontrol
        AddDpControl(New valrevexAlert(10, "BackupConfig", 0, AddressOf OnActiveConfigChanged), 0)
        ' The BackupConfig and AllowConfigTwo pair is registered again for each collection from 0
        ' to 7, with a new alert instance each time.
        AddDpControl(New valrevexAlert(10, "AllowConfigTwo", 0, AddressOf OnAllowConfigTwoAlert), 0)
        AddDpControl(New valrevexAlert(10, "BackupConfig", 0, AddressOf OnActiveConfigChanged), 1)
        AddDpControl(New valrevexAlert(10, "AllowConfigTwo", 0, AddressOf OnAllowConfigTwoAlert), 1)

        AddDpControl(New valrevexAlert(10, "BackupConfig", 0, AddressOf OnActiveConfigChanged), 2)
        AddDpControl(New valrevexAlert(10, "AllowConfigTwo", 0, AddressOf OnAllowConfigTwoAlert), 2)

        AddDpControl(New valrevexAlert(10, "BackupConfig", 0, AddressOf OnActiveConfigChanged), 3)
        AddDpControl(New valrevexAlert(10, "AllowConfigTwo", 0, AddressOf OnAllowConfigTwoAlert), 3)

        AddDpControl(New valrevexAlert(10, "BackupConfig", 0, AddressOf OnActiveConfigChanged), 4)
        AddDpControl(New valrevexAlert(10, "AllowConfigTwo", 0, AddressOf OnAllowConfigTwoAlert), 4)

        AddDpControl(New valrevexAlert(10, "BackupConfig", 0, AddressOf OnActiveConfigChanged), 5)
        AddDpControl(New valrevexAlert(10, "AllowConfigTwo", 0, AddressOf OnAllowConfigTwoAlert), 5)

        AddDpControl(New valrevexAlert(10, "BackupConfig", 0, AddressOf OnActiveConfigChanged), 6)
        AddDpControl(New valrevexAlert(10, "AllowConfigTwo", 0, AddressOf OnAllowConfigTwoAlert), 6)

        AddDpControl(New valrevexAlert(10, "BackupConfig", 0, AddressOf OnActiveConfigChanged), 7)
        AddDpControl(New valrevexAlert(10, "AllowConfigTwo", 0, AddressOf OnAllowConfigTwoAlert), 7)

        Dim collectionIndex As Integer = 0
        For Each tabObj As TabPage In Me.MainTabControl.TabPages
            Select Case collectionIndex
                ' On tab 2, the controls placed directly on the page are registered.
                Case 2
                    For Each ctrl As Control In tabObj.Controls
                        AddDpControl(ctrl, collectionIndex)
                    Next

                Case 7
                    ' Tab 7 holds the nested BackupTabs control. On each of its pages, both the
                    ' top-level panels and their children are registered.
                    For Each tabObj2 As TabPage In Me.BackupTabs.TabPages
                        For Each ctrlPanel As Control In tabObj2.Controls
                            AddDpControl(ctrlPanel, collectionIndex)
                            For Each ctrl As Control In ctrlPanel.Controls
                                AddDpControl(ctrl, collectionIndex)
                            Next
                        Next
                    Next

                Case Else
                    ' On every other tab, only the children of top-level controls are registered.
                    ' A control sitting directly on such a page is skipped.
                    For Each ctrlPanel As Control In tabObj.Controls
                        For Each ctrl As Control In ctrlPanel.Controls
                            AddDpControl(ctrl, collectionIndex)
                        Next
                    Next
            End Select


            ' The counter goes up once per tab, so for example the eighth tab maps to collection
            ' 7.
            collectionIndex += 1
        Next

        AddHandler MainTabControl.SelectedIndexChanged, AddressOf Me.MainTabControl_SelectedIndexChanged

    End Sub

End Class
