Option Strict Off
Option Explicit On

Imports VALREVEX

<CLSCompliant(False)> _
Partial Public Class Eth1000
    Inherits UnitBaseControl

    Dim first As Boolean = True
    Dim second As Boolean = True

    ''' <summary>
    ''' Upper bound 4 gives five slots. The constructor fills 0 to 3.
    ''' </summary>
    Dim alertTopology(4) As valrevexAlert 'There are only 5 vcimodule objects in the topology collection

    ''' <summary>
    ''' Upper bound 8 gives nine slots. The constructor fills 0 to 7.
    ''' </summary>
    Dim alertsPortAssigned(8) As valrevexAlert 'There are only 9 ports objects in the port collection

    Dim alertsAlarmEnabled(8) As valrevexAlert

    Dim alertPdlbrd As valrevexAlert
    Dim alertModA As valrevexAlert
    Dim alertModB As valrevexAlert

    Dim m_Mac_Grp As Integer = 0
    Dim ShowDelete As Boolean = False
    Dim DeleteInProcess As Boolean = False
    Dim m_TestMode As Boolean = False
    Dim ShowVersionChange As Boolean = False
    ''' <summary>
    ''' Nine slots. The constructor sets 0 to 7 to True, and index 8 stays False.
    ''' </summary>
    Dim QvFilter_En(8) As Boolean
    Dim pTab1 As TabPage = Nothing
    Dim m_IsLocal As Boolean = True
    ''' <summary>The SecurityMode the unit last reported (OnSecurityModeChanged); Configure reads it.</summary>
    Dim m_SecurityMode As String = ""
    ''' <summary>The firmware version the unit last reported (OnFirmwareVersionChanged).</summary>
    Dim m_FirmwareVersion As Integer = 0

    Public Sub New()
        Dim collSize As Integer
        Dim ctrl, ctrl1, ctrl2, ctrl3, ctrl4, ctrl5, ctrl6 As Control

        Try
            Call InitializeComponent()

            'THE NUMBER OF MAIN TAB PAGES INSIDE HERE
            collSize = MainTabControl.TabPages.Count + MacTabControl.TabPages.Count - 1
            Call SetCollectionsNumber(collSize)

            ' Each page gets its own alert instance. PaddleBoard and TypeA/TypeB below instead
            ' share one instance across pages 3 and 1.
            AddDpControl(New valrevexAlert(1, "Firmware Version", 0, AddressOf Me.OnFirmwareVersionChanged), 0)
            AddDpControl(New valrevexAlert(1, "Firmware Version", 0, AddressOf Me.OnFirmwareVersionChanged), 1)
            AddDpControl(New valrevexAlert(1, "Firmware Version", 0, AddressOf Me.OnFirmwareVersionChanged), 2)
            AddDpControl(New valrevexAlert(1, "Firmware Version", 0, AddressOf Me.OnFirmwareVersionChanged), 3)
            AddDpControl(New valrevexAlert(1, "Firmware Version", 0, AddressOf Me.OnFirmwareVersionChanged), 4)
            AddDpControl(New valrevexAlert(1, "Firmware Version", 0, AddressOf Me.OnFirmwareVersionChanged), 5)
            AddDpControl(New valrevexAlert(1, "Firmware Version", 0, AddressOf Me.OnFirmwareVersionChanged), 6)
            AddDpControl(New valrevexAlert(1, "Firmware Version", 0, AddressOf Me.OnFirmwareVersionChanged), 7)
            AddDpControl(New valrevexAlert(1, "Firmware Version", 0, AddressOf Me.OnFirmwareVersionChanged), 8)
            AddDpControl(New valrevexAlert(1, "Firmware Version", 0, AddressOf Me.OnFirmwareVersionChanged), 9)
            AddDpControl(New valrevexAlert(1, "Firmware Version", 0, AddressOf Me.OnFirmwareVersionChanged), 10)

            alertPdlbrd = New valrevexAlert(2, "PaddleBoard", 0, AddressOf Me.OnPaddleboardChanged)
            AddDpControl(alertPdlbrd, 3)
            AddDpControl(alertPdlbrd, 1)

            alertModA = New valrevexAlert(2, "TypeA", 0, AddressOf Me.OnModuleATypeChanged)
            AddDpControl(alertModA, 3)
            AddDpControl(alertModA, 1)
            alertModB = New valrevexAlert(2, "TypeB", 0, AddressOf Me.OnModuleBTypeChanged)
            AddDpControl(alertModB, 3)
            AddDpControl(alertModB, 1)

            ' Pages 6 and 10 get no SecurityMode alert.
            AddDpControl(New valrevexAlert(1, "SecurityMode", 0, AddressOf Me.OnSecurityModeChanged), 0)
            AddDpControl(New valrevexAlert(1, "SecurityMode", 0, AddressOf Me.OnSecurityModeChanged), 2)
            AddDpControl(New valrevexAlert(1, "SecurityMode", 0, AddressOf Me.OnSecurityModeChanged), 1)
            AddDpControl(New valrevexAlert(1, "SecurityMode", 0, AddressOf Me.OnSecurityModeChanged), 3)
            AddDpControl(New valrevexAlert(1, "SecurityMode", 0, AddressOf Me.OnSecurityModeChanged), 4)
            AddDpControl(New valrevexAlert(1, "SecurityMode", 0, AddressOf Me.OnSecurityModeChanged), 5)
            AddDpControl(New valrevexAlert(1, "SecurityMode", 0, AddressOf Me.OnSecurityModeChanged), 7)
            AddDpControl(New valrevexAlert(1, "SecurityMode", 0, AddressOf Me.OnSecurityModeChanged), 8)
            AddDpControl(New valrevexAlert(1, "SecurityMode", 0, AddressOf Me.OnSecurityModeChanged), 9)

            ' Indexes 0 to 3 only, so alertTopology(4) stays Nothing.
            For i As Integer = 0 To 3
                alertTopology(i) = New valrevexAlert(2, "Topology", i, AddressOf Me.OnTopologyChanged)
                AddDpControl(alertTopology(i), 1)
                AddDpControl(alertTopology(i), 8)
                AddDpControl(alertTopology(i), 9)
                AddDpControl(alertTopology(i), 2)
                AddDpControl(New valrevexAlert(2, "NumSlots", i, AddressOf Me.OnNumSlotsChanged), 0)
                AddDpControl(New valrevexAlert(2, "NumSlots", i, AddressOf Me.OnNumSlotsChanged), 1)
                AddDpControl(New valrevexAlert(15, "TdmE100", i, AddressOf Me.OnTdmModeChanged), 1)

            Next i
            ' Ports 0 to 7 only, so slot 8 of both port arrays stays Nothing.
            For j As Integer = 0 To 7
                alertsPortAssigned(j) = New valrevexAlert(3, "PortAssigned", j, AddressOf Me.OnPortAssignedChanged)
                AddDpControl(alertsPortAssigned(j), 3)
                AddDpControl(alertsPortAssigned(j), 7)

                AddDpControl(New valrevexAlert(3, "EnableIntruderAlert", j, AddressOf Me.OnIntruderAlertChanged), 3)
                AddDpControl(New valrevexAlert(3, "LearnLimit", j, AddressOf Me.OnLearnLimitChanged), 3)
                AddDpControl(New valrevexAlert(3, "EthPortMode", j, AddressOf Me.OnPortModesChanged), 3)
                alertsAlarmEnabled(j) = New valrevexAlert(3, "AlarmEnabled", j, AddressOf Me.OnAlarmEnableChanged)
                AddDpControl(alertsAlarmEnabled(j), 4)
            Next j
            For j As Integer = 0 To 7
                AddDpControl(New valrevexAlert(3, "QFilter", j, AddressOf Me.OnQFilterChanged), 5)
            Next j
            ' VID conflicts are watched for indexes 0 to 59, all on page 5.
            For k As Integer = 0 To 59
                AddDpControl(New valrevexAlert(15, "VidConflictExists", k, AddressOf Me.OnVidConflictExistsChanged), 5)
            Next

            ' Me.TabIndex is borrowed as a running page counter. It rises once per main tab page,
            ' and once more per MacTabControl page other than tpMacTable. AddControls registers
            ' only children, so a control placed directly on a tab page is not registered itself.
            ' Its descendants two to seven levels down are each registered once; deeper ones are
            ' not reached.
            For Each tab1 As TabPage In MainTabControl.TabPages 'Each of the main tab pages.
                For Each ctrl In tab1.Controls ' = groupbox, combobox or tabcontrol of the MacTabControl
                    'TabPages 
                    Call AddControls(ctrl, Me.TabIndex)
                    ' The MacTabControl step runs after that page's controls are registered. With
                    ' the counter at 3 and Mac pages tpMacTable, P1 and P2, tpMacTable and P1
                    ' register on 3, P2 on 4, and the counter then leaves at 5.
                    For Each ctrl1 In ctrl.Controls
                        '1st level controls
                        Call AddControls(ctrl1, Me.TabIndex)
                        For Each ctrl2 In ctrl1.Controls
                            '2nd level controls, Includes the ValrevexMacTable
                            Call AddControls(ctrl2, Me.TabIndex)
                            For Each ctrl3 In ctrl2.Controls
                                Call AddControls(ctrl3, Me.TabIndex)
                                For Each ctrl4 In ctrl3.Controls
                                    Call AddControls(ctrl4, Me.TabIndex)
                                    For Each ctrl5 In ctrl4.Controls
                                        Call AddControls(ctrl5, Me.TabIndex)
                                    Next
                                Next
                            Next
                        Next
                        'NOTE!!!! THE TABINDEX IS INCREMENTED HERE EVERY TIME WE COME BACK OUT OF THE MACTABCONTROL
                        'BECAUSE THERE IS AN INDIVIDUAL
                        'MODULE ASSOCIATED WITH EACH CONTROL IN IT AND IF I INCREMENT THE TABINDEX
                        'EVERYTIME AN OBJECT IS DISCOVERED IN THE MACTABCONTROL I GET CONFUSED.
                        'I COULD ACTUALLY DO IT, BUT IT GETS CONFUSING. WE WILL GO WITH THIS.
                        If (ctrl) Is MacTabControl And (ctrl1 IsNot tpMacTable) Then Me.TabIndex = Me.TabIndex + 1
                    Next

                Next
                'NOTE!!!! THE TABINDEX IS INCREMENTED HERE EVERY TIME WE COME BACK OUT OF THE MAIN TABCONTROL
                'BECAUSE THERE IS AN INDIVIDUAL
                'PAGE ASSOCIATED WITH EACH CONTROL IN IT AND IF I INCREMENT THE TABINDEX
                'EVERYTIME AN OBJECT IS DISCOVERED IN THE MAINTABCONTROL I GET CONFUSED.
                'I COULD ACTUALLY DO IT, BUT IT GETS CONFUSING. WE WILL GO WITH THIS.
                Me.TabIndex = Me.TabIndex + 1

            Next
            'Bug fix for SRX2_Diagram
            'TabIndex of the MacTable tab is location in the Mains tab control
            Me.TabIndex = MainTabControl.TabPages.IndexOf(TabMacTable) + 1
            'Remaing controls in the Mac Se tup Group Box
            For Each ctrl6 In grbMacSetup1.Controls
                ' The counter was just reset to one past TabMacTable's position. grbMacSetup1's
                ' direct children therefore land on that page, not on whatever index the loops
                ' above ended at.
                AddDpControl(ctrl6, Me.TabIndex)
            Next

            ' Handlers are attached only after every control is registered, so a page change
            ' cannot fire against half-filled collections.
            AddHandler Me.MainTabControl.SelectedIndexChanged, New EventHandler(AddressOf Me.MainTabControl_SelectedIndexChanged)
            AddHandler Me.MacTabControl.SelectedIndexChanged, New EventHandler(AddressOf Me.MacTabControl_SelectedIndexChanged)

            AddHandler Me.PortType.TextChanged, New EventHandler(AddressOf Me.PortType_TextChanged)
            AddHandler Me.PortTypeM.TextChanged, New EventHandler(AddressOf Me.PortTypeM_TextChanged)
            ' Joined from Eth1000.Repeat.New.vb's Sub New (left out of the build).
            ' Handlers are attached only after InitializeComponent, because the controls do not exist
            ' until then, and values the designer sets do not raise these handlers. Adding a Handles
            ' clause for any of these events would make its handler run twice.
            AddHandler LinePortMode.TextChanged, AddressOf PortMode_TextChanged
            ' Both status labels share one MouseLeave handler, while MouseEnter stays separate for
            ' each.
            AddHandler StatusA2.MouseLeave, AddressOf Ber_MouseLeave
            AddHandler StatusA2.MouseEnter, AddressOf StatusA_MouseEnter
            AddHandler StatusB2.MouseLeave, AddressOf Ber_MouseLeave
            AddHandler StatusB2.MouseEnter, AddressOf StatusB_MouseEnter
            AddHandler cmdLoadDefaults.Click, AddressOf cmdLoadDefaults_Click
            AddHandler ValrevexGbeSfpStatus1.OnSfpStatusChanged, AddressOf SfpStatusChanged
            AddHandler ValrevexGbeSfpStatus1.OnLanTypeChanged, AddressOf LanTypeChanged
            AddHandler ValrevexGbeSfpStatus1.OnPortEnableChanged, AddressOf PortEnableChanged
            AddHandler PortSelect1.OnPortSelectChanged, AddressOf Port_SelectionChanged
            AddHandler PortSelect2.OnPortSelectChanged, AddressOf Port_CheckChanged
            AddHandler PortSelect3.OnPortSelectChanged, AddressOf SelectPort3_PortChanged
            AddHandler PortSelect4.OnPortSelectChanged, AddressOf PortSelect4_PortChanged
            ' All eight slot count and topology labels go to one handler, so it must work for
            ' whichever label raised the change.
            AddHandler NumSlots3m.TextChanged, AddressOf Topology1m_TextChanged
            AddHandler Topology3m.TextChanged, AddressOf Topology1m_TextChanged
            AddHandler NumSlots2m.TextChanged, AddressOf Topology1m_TextChanged
            AddHandler Topology2m.TextChanged, AddressOf Topology1m_TextChanged
            AddHandler NumSlots1m.TextChanged, AddressOf Topology1m_TextChanged
            AddHandler Topology1m.TextChanged, AddressOf Topology1m_TextChanged
            AddHandler NumSlots4m.TextChanged, AddressOf Topology1m_TextChanged
            AddHandler Topology4m.TextChanged, AddressOf Topology1m_TextChanged
            AddHandler FilterByQvlan.CheckedChanged, AddressOf FilterBy_Changed
            ' DfltQvid1 and DfltQvid6 to DfltQvid8 share one ValueChanged handler.
            AddHandler DfltQvid1.ValueChanged, AddressOf Default_Changed
            AddHandler pvidGroup.MouseLeave, AddressOf PvidGrp_MouseLeave
            AddHandler pvidGroup.MouseEnter, AddressOf PvidGrp_MouseEnter
            AddHandler PvlanInDot1QMode.TextChanged, AddressOf Dot1QPvlan_Changed
            ' All seven allowed address tables report state changes through one handler.
            AddHandler ValrevexGbeMacAllowed8.onTableStateChanged, AddressOf TableStateChanged
            AddHandler ValrevexGbeMacAllowed7.onTableStateChanged, AddressOf TableStateChanged
            AddHandler ValrevexGbeMacAllowed6.onTableStateChanged, AddressOf TableStateChanged
            AddHandler ValrevexGbeMacAllowed5.onTableStateChanged, AddressOf TableStateChanged
            AddHandler ValrevexGbeMacAllowed4.onTableStateChanged, AddressOf TableStateChanged
            AddHandler ValrevexGbeMacAllowed3.onTableStateChanged, AddressOf TableStateChanged
            AddHandler ValrevexGbeMacAllowed2.onTableStateChanged, AddressOf TableStateChanged
            AddHandler DfltQvid8.ValueChanged, AddressOf Default_Changed
            AddHandler DfltQvid7.ValueChanged, AddressOf Default_Changed
            AddHandler DfltQvid6.ValueChanged, AddressOf Default_Changed

            For k As Integer = 0 To 7
                QvFilter_En(k) = True
            Next

        Catch ex As Exception
            ' The exception is not rethrown. A failure part-way leaves the control built, with
            ' only the registrations made so far.
            Call TransferError(ex, Me.Name & ".New")
        End Try

    End Sub
    ''' <summary>
    ''' Registers the direct children of ctrl, but not ctrl itself, on page tabIndex. tabIndex is
    ''' ByVal, so the caller's counter is never changed here.
    ''' </summary>
    Private Sub AddControls(ByVal ctrl As Control, ByVal tabIndex As Integer)

        Dim child As Control

        If ctrl.Name = "ValrevexGbeMacTable1" Then
            tabIndex = tabIndex

        End If
        '2nd level controls, Includes the ValrevexMacTable
        For Each child In ctrl.Controls
            AddDpControl(child, tabIndex)
        Next

    End Sub

End Class
