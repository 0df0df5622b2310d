#Region " Namespace Imports "
Imports System.ComponentModel
Imports VALREVEX.VALREVEX.valrevex2

Imports ValrevexControls
Imports Defs
#End Region

Partial Public Class SERV2S
    Inherits UnitBaseControl

    ' Tags of the OpticRate datapoint (its allowed values, in this order).
    Private Enum OpticRates
        NOT_Provisioned = 0
        Auto = 1
        SONET_OC1 = 2
        SONET_OC3 = 3
        SONET_OC12 = 4
        SONET_OC48 = 5
        SDH_STM1 = 6
        SDH_STM4 = 7
        SDH_STM16 = 8
    End Enum

#Region " Public Methods "
    ''' <summary>
    ''' Captures control and tab indexes before any registration, so they reflect the designer
    ''' layout. IndexOf returns -1 for anything not in that collection.
    ''' </summary>
    Public Sub New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        m_IndexOfOverheadAlloc = grbSetupOverhead.Controls.IndexOf(OverheadAlloc)
        m_IndexOfOverheadAllocS = grbSetupOverhead.Controls.IndexOf(OverheadAllocS)
        m_IndexOfNmsTieTab = MainTabControl.TabPages.IndexOf(NMSTie)
        m_IndexOfMaintenanceTab = TabControl1.TabPages.IndexOf(MntTab)

        ' Indicate the number of collection to handle
        SetCollectionsNumber(MainTabControl.TabPages.Count)

        'add specific alerts
        AddDpControl(New valrevexAlert(1, "OpticRate", 0, _
                                  New ValueAlert(AddressOf OnOpticRateChanged)), 0)
        ' Each collection index takes its own OpticRate registration with the same handler;
        ' collection 3 gets none.
        AddDpControl(New valrevexAlert(1, "OpticRate", 0, _
                                  New ValueAlert(AddressOf OnOpticRateChanged)), 1)
        AddDpControl(New valrevexAlert(5, "OpticRate", 0, _
                                  New ValueAlert(AddressOf OnOpticRateChanged)), 2)
        AddDpControl(New valrevexAlert(5, "OpticRate", 0, _
                                  New ValueAlert(AddressOf OnOpticRateChanged)), 4)

        ' UnitMode is watched in collections 0 to 3 only, not in 4.
        AddDpControl(New valrevexAlert(1, "UnitMode", 0, New ValueAlert(AddressOf OnUnitModeChanged)), 0)
        AddDpControl(New valrevexAlert(1, "UnitMode", 0, New ValueAlert(AddressOf OnUnitModeChanged)), 1)
        AddDpControl(New valrevexAlert(1, "UnitMode", 0, New ValueAlert(AddressOf OnUnitModeChanged)), 2)
        AddDpControl(New valrevexAlert(1, "UnitMode", 0, New ValueAlert(AddressOf OnUnitModeChanged)), 3)

        ' Both secure flags are watched only in collection 4, each with its own handler.
        AddDpControl(New valrevexAlert(1, "SecureActivatedOld", 0, New ValueAlert(AddressOf OnSecureActivatedOldChanged)), 4)
        AddDpControl(New valrevexAlert(1, "SecureActivated", 0, New ValueAlert(AddressOf OnSecureActivatedChanged)), 4)

        ' Both package versions go to one handler, so either one changing triggers it.
        AddDpControl(New valrevexAlert(3, "Package1VersInt", 0, New ValueAlert(AddressOf OnVersChanged)), 4)
        AddDpControl(New valrevexAlert(3, "Package2VersInt", 0, New ValueAlert(AddressOf OnVersChanged)), 4)

        Dim i As Integer = 0

        ' Collection index equals tab position, matching SetCollectionsNumber(TabPages.Count).
        ' Only four levels are walked. For example, a tab, a GroupBox on it, and a control inside
        ' that GroupBox are levels 1 to 3. A fifth level is never registered.
        For Each tb As TabPage In MainTabControl.TabPages
            For Each ctrl As Control In tb.Controls
                AddDpControl(ctrl, i) ' Call the function that will add the control to the list on the DPS
                For Each sctrl As Control In ctrl.Controls
                    AddDpControl(sctrl, i)
                    For Each ssctrl As Control In sctrl.Controls
                        AddDpControl(ssctrl, i)
                        For Each sssctrl As Control In ssctrl.Controls
                            AddDpControl(sssctrl, i)
                        Next
                    Next
                Next
            Next
            ' Reordering tab pages changes which collection each control falls in.
            i += 1
        Next

        ' Add somme event handling
        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged

        myToolTip = New ToolTip()
    End Sub

#End Region

#Region "Data"
    'for tootip if mismatch
    Private myToolTip As ToolTip

    Private m_RestartRequired As Boolean = False

    'for locked due to secure activated
    Private m_SecureUnit As Boolean = False ' Indicates that no command can be sent to unit if secured
    Private m_IsSecureActivated As Boolean = False

    'for visibility of tab 
    ' Indexes of tab pages which can be show or hide due to fonctionnality which can be activated or not
    Private m_IndexOfOverheadAlloc As Integer = 0
    Private m_IndexOfOverheadAllocS As Integer = 0
    Private m_IndexOfNmsTieTab As Integer = 0
    Private m_IndexOfMaintenanceTab As Integer = 0
    Private m_OldSecureActivated As Boolean = False
    Private m_NewSecureActivated As Boolean = False

    Private m_IsSonet As Boolean = True
    Private m_IsTypingLatitude As Boolean = False
    Private m_IsTypingLongitude As Boolean = False


#End Region

End Class
