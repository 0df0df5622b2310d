' Builds the Eth1000 unit screen. The constructor first creates the designer controls, then
' creates valrevexAlert objects that tie a device object type, a property name and an index to a
' handler method, and registers each alert for the events that should reach it. Next it walks the
' control tree of every main tab page and registers each nested control with the number of the tab
' it belongs to. It then attaches the tab-selection and port-type text handlers and switches on
' eight filter flags. InitializeComponent must run first, because every later step reads
' designer-created controls.
Imports ValrevexObjects

<CLSCompliant(False)> _
Partial Public Class Eth1000
    Inherits UnitBaseControl

#Region "DECLARATIONS"
    ''' <summary>
    ''' The constructor fills indexes 0 to 3 of alertNumSlots and alertTdmMode, and 0 to 7 of the
    ''' port arrays and alertQFilter. Any higher index stays Nothing.
    ''' </summary>
    Private alertNumSlots(4) As valrevexAlert
    Private alertsPortMode(8) As valrevexAlert
    Private alertsLearnLimit(8) As valrevexAlert
    Private alertsIntruderAlert(8) As valrevexAlert
    ''' <summary>
    ''' These single alerts are created with index 0, so they cover one port-wide property rather
    ''' than a per-slot one.
    ''' </summary>
    Private alertCbwPortRate As valrevexAlert
    Private alertSecurityMode As valrevexAlert
    Private alertQFilter(9) As valrevexAlert
    Private alertTdmMode(4) As valrevexAlert
    Private m_PowerSession As Boolean = False
    Private myTimer As Timer = Nothing
    Private myCanBtn As valrevexButtonBase = Nothing
#End Region

#Region "CONSTRUCTORS"
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Dim gp, pn, tb, tb1, tb2, tb3 As Control
        ' Add any initialization after the InitializeComponent() call.
        Dim iTemp = MainTabControl.TabPages.Count + MacTabControl.TabPages.Count - 1
        Me.SetCollectionsNumber(iTemp)

        ' The paddleboard and the two module-type alerts each react to both a GUI click and a
        ' configuration change.
        alertPdlbrd = New valrevexAlert(ValrevexObjType.VC_PADDLEBOARD, "PaddleBoard", 0, AddressOf Me.OnPaddleboardChanged)
        AddDpControl(alertPdlbrd, ValrevexEventType.VC_EV_GUI_CLICK)
        AddDpControl(alertPdlbrd, ValrevexEventType.VC_EV_CONFIG_CHANGED)
        alertModA = New valrevexAlert(ValrevexObjType.VC_PADDLEBOARD, "TypeA", 0, AddressOf Me.OnModuleATypeChanged)
        AddDpControl(alertModA, ValrevexEventType.VC_EV_GUI_CLICK)
        AddDpControl(alertModA, ValrevexEventType.VC_EV_CONFIG_CHANGED)
        alertModB = New valrevexAlert(ValrevexObjType.VC_PADDLEBOARD, "TypeB", 0, AddressOf Me.OnModuleBTypeChanged)
        AddDpControl(alertModB, ValrevexEventType.VC_EV_GUI_CLICK)
        AddDpControl(alertModB, ValrevexEventType.VC_EV_CONFIG_CHANGED)

        alertCbwPortRate = New valrevexAlert(ValrevexObjType.VC_GBE_PORT, "PortMode", 0, AddressOf Me.OnPortRateChanged)
        AddDpControl(alertCbwPortRate, ValrevexEventType.VC_EV_CONFIG_CHANGED)

        ' Security mode is registered for nine event types, so mouse, click, value, selection,
        ' check and configuration events all reach OnSecurityModeChanged.
        alertSecurityMode = New valrevexAlert(ValrevexObjType.VC_GBE_PORT, "SecurityMode", 0, AddressOf Me.OnSecurityModeChanged)
        AddDpControl(alertSecurityMode, ValrevexEventType.VC_EV_GUI_VALUE_CHANGED)
        AddDpControl(alertSecurityMode, ValrevexEventType.VC_EV_GUI_SELECTED_INDEX_CHANGED)
        AddDpControl(alertSecurityMode, ValrevexEventType.VC_EV_CONFIG_CHANGED)
        AddDpControl(alertSecurityMode, ValrevexEventType.VC_EV_GUI_CLICK)
        AddDpControl(alertSecurityMode, ValrevexEventType.VC_EV_GUI_MOUSE_ENTER)
        AddDpControl(alertSecurityMode, ValrevexEventType.VC_EV_GUI_MOUSE_LEAVE)
        AddDpControl(alertSecurityMode, ValrevexEventType.VC_EV_GUI_CHECKED_CHANGED)
        AddDpControl(alertSecurityMode, ValrevexEventType.VC_EV_GUI_MOUSE_UP)
        AddDpControl(alertSecurityMode, ValrevexEventType.VC_EV_GUI_MOUSE_DOWN)

        ' This covers four paddleboard positions, and each position gets its own topology,
        ' slot-count and TDM alert.
        For i As Integer = 0 To 3
            alertTopology(i) = New valrevexAlert(ValrevexObjType.VC_PADDLEBOARD, "Topology", i, AddressOf Me.OnTopologyChanged)
            AddDpControl(alertTopology(i), ValrevexEventType.VC_EV_CONFIG_CHANGED)
            AddDpControl(alertTopology(i), ValrevexEventType.VC_EV_GUI_MOUSE_UP)
            AddDpControl(alertTopology(i), ValrevexEventType.VC_EV_GUI_MOUSE_DOWN)
            AddDpControl(alertTopology(i), ValrevexEventType.VC_EV_GUI_SELECTED_INDEX_CHANGED)

            alertNumSlots(i) = New valrevexAlert(ValrevexObjType.VC_PADDLEBOARD, "NumSlots", i, AddressOf Me.OnNumSlotsChanged)
            AddDpControl(alertNumSlots(i), ValrevexEventType.VC_EV_GUI_VALUE_CHANGED)
            AddDpControl(alertNumSlots(i), ValrevexEventType.VC_EV_CONFIG_CHANGED)

            alertTdmMode(i) = New valrevexAlert(ValrevexObjType.VC_TDM_PORT_E1DS0, "TdmE100", i, AddressOf Me.OnTdmModeChanged)
            AddDpControl(alertTdmMode(i), ValrevexEventType.VC_EV_CONFIG_CHANGED)

        Next
        ' This covers eight Ethernet slots, with one alert per slot for each property.
        For i As Integer = 0 To 7
            alertsPortAssigned(i) = New valrevexAlert(ValrevexObjType.VC_E100_ETH_SLOT, "PortAssigned", i, AddressOf Me.OnPortAssignedChanged)
            AddDpControl(alertsPortAssigned(i), ValrevexEventType.VC_EV_GUI_CLICK)
            AddDpControl(alertsPortAssigned(i), ValrevexEventType.VC_EV_GUI_CHECKED_CHANGED)

            alertsIntruderAlert(i) = New valrevexAlert(ValrevexObjType.VC_E100_ETH_SLOT, "EnableIntruderAlert", i, AddressOf Me.OnIntruderAlertChanged)
            AddDpControl(alertsIntruderAlert(i), ValrevexEventType.VC_EV_GUI_CLICK)

            alertsLearnLimit(i) = New valrevexAlert(ValrevexObjType.VC_E100_ETH_SLOT, "LearnLimit", i, AddressOf Me.OnLearnLimitChanged)
            AddDpControl(alertsLearnLimit(i), ValrevexEventType.VC_EV_GUI_CLICK)

            alertsAlarmEnabled(i) = New valrevexAlert(ValrevexObjType.VC_E100_ETH_SLOT, "AlarmEnabled", i, AddressOf Me.OnAlarmEnableChanged)
            AddDpControl(alertsAlarmEnabled(i), ValrevexEventType.VC_EV_GUI_MOUSE_ENTER)

            alertsPortMode(i) = New valrevexAlert(ValrevexObjType.VC_E100_ETH_SLOT, "EthPortMode", i, AddressOf Me.OnPortModesChanged)
            AddDpControl(alertsPortMode(i), ValrevexEventType.VC_EV_GUI_CLICK)
        Next

        For i As Integer = 0 To 7
            alertQFilter(i) = New valrevexAlert(ValrevexObjType.VC_E100_ETH_SLOT, "QFilter", i, AddressOf Me.OnQFilterChanged)
            AddDpControl(alertQFilter(i), ValrevexEventType.VC_EV_GUI_MOUSE_LEAVE)
        Next
        ' Tab numbers are handed out in page order, starting at 0, with extra numbers for MAC
        ' sub-pages.
        Dim iTabIndex As Integer = 0

        Dim tp As TabPage
        Dim iTemp1 As Integer
        For Each tp In MainTabControl.TabPages
            ' AddControls registers only the children of the control it is given. The direct
            ' controls of a page are therefore not registered themselves, and the deepest controls
            ' reached are the children of tb3.
            For Each gp In tp.Controls
                AddControls(gp, iTabIndex)
                For Each pn In gp.Controls
                    AddControls(pn, iTabIndex)
                    For Each tb In pn.Controls
                        AddControls(tb, iTabIndex)
                        For Each tb1 In tb.Controls
                            AddControls(tb1, iTabIndex)
                            For Each tb2 In tb1.Controls
                                AddControls(tb2, iTabIndex)
                                For Each tb3 In tb2.Controls
                                    AddControls(tb3, iTabIndex)
                                Next tb3
                            Next tb2
                        Next tb1
                    Next tb
                    ' Each MAC sub-page other than tpMacTable advances the number after its
                    ' controls are registered. With sub-pages P1, tpMacTable and P2 under page 1,
                    ' P1 uses 1, while tpMacTable and P2 use 2.
                    If gp Is MacTabControl And Not pn Is tpMacTable Then
                        iTabIndex += 1
                    End If
                Next pn
            Next gp
            iTabIndex += 1
        Next tp
        ' This registers the MAC setup group's children with the number after the MAC table page's
        ' position. For example, position 2 gives 3. If the page is absent, IndexOf returns -1 and
        ' the number becomes 0.
        iTemp1 = MainTabControl.TabPages.IndexOf(TabMacTable)
        iTabIndex = iTemp1 + 1
        For Each pn In Me.grbMacSetup1.Controls
            Me.AddDpControl(pn, iTabIndex)
        Next pn
        ' The handlers are attached only after every control is registered.
        AddHandler Me.MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
        AddHandler Me.MacTabControl.SelectedIndexChanged, AddressOf MacTabControl_SelectedIndexChanged
        AddHandler Me.PortType.TextChanged, AddressOf PortType_TextChanged
        AddHandler Me.PortTypeM.TextChanged, AddressOf PortTypeM_TextChanged
        ' All eight filter flags start out enabled.
        For i As Integer = 0 To 7
            QvFilter_En(i) = True
        Next
    End Sub
    ''' <summary>
    ''' This registers the direct children of ctrl under tabIndex. Deeper levels come only from the
    ''' constructor's nested loops.
    ''' </summary>
    Private Sub AddControls(ByVal ctrl As Control, ByVal tabIndex As Integer)
        Dim innerControl As Control
        For Each innerControl In ctrl.Controls
            Me.AddDpControl(innerControl, tabIndex)
        Next
    End Sub
#End Region

End Class
