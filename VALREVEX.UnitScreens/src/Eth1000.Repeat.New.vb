' Builds the Eth1000 screen by creating its designer controls and then routing their change and
' mouse events to handler methods of this partial class. Many controls share one handler, so an
' edit in any of them takes the same update path.
Option Explicit On
Option Strict On

Imports VALREVEX.Defs
<System.CLSCompliant(False)> Partial Public Class Eth1000

    Public Sub New()
        InitializeComponent()
        ' InitializeComponent must run first because it creates the controls used below, and
        ' AddHandler on a control that does not exist yet would throw.
        AddHandler LinePortMode.TextChanged, AddressOf PortMode_TextChanged
        ' StatusA2 and StatusB2 share one leave handler but have separate enter handlers.
        AddHandler StatusA2.MouseLeave, AddressOf Ber_MouseLeave
        AddHandler StatusA2.MouseEnter, AddressOf StatusA_MouseEnter
        AddHandler StatusB2.MouseLeave, AddressOf Ber_MouseLeave
        AddHandler StatusB2.MouseEnter, AddressOf StatusB_MouseEnter
        AddHandler cmdLoadDefaults.Click, AddressOf cmdLoadDefaults_Click
        AddHandler ValrevexGbeSfpStatus1.OnSfpStatusChanged, AddressOf SfpStatusChanged
        AddHandler ValrevexGbeSfpStatus1.OnLanTypeChanged, AddressOf LanTypeChanged
        AddHandler ValrevexGbeSfpStatus1.OnPortEnableChanged, AddressOf PortEnableChanged
        ' Each of the four port selectors has its own handler.
        AddHandler PortSelect1.OnPortSelectChanged, AddressOf Port_SelectionChanged
        AddHandler PortSelect2.OnPortSelectChanged, AddressOf Port_CheckChanged
        AddHandler PortSelect3.OnPortSelectChanged, AddressOf SelectPort3_PortChanged
        AddHandler PortSelect4.OnPortSelectChanged, AddressOf PortSelect4_PortChanged
        ' All eight NumSlots and Topology text boxes feed Topology1m_TextChanged, so a change in
        ' any of them is handled the same way.
        AddHandler NumSlots3m.TextChanged, AddressOf Topology1m_TextChanged
        AddHandler Topology3m.TextChanged, AddressOf Topology1m_TextChanged
        AddHandler NumSlots2m.TextChanged, AddressOf Topology1m_TextChanged
        AddHandler Topology2m.TextChanged, AddressOf Topology1m_TextChanged
        AddHandler NumSlots1m.TextChanged, AddressOf Topology1m_TextChanged
        AddHandler Topology1m.TextChanged, AddressOf Topology1m_TextChanged
        AddHandler NumSlots4m.TextChanged, AddressOf Topology1m_TextChanged
        AddHandler Topology4m.TextChanged, AddressOf Topology1m_TextChanged
        AddHandler FilterByQvlan.CheckedChanged, AddressOf FilterBy_Changed
        AddHandler DfltQvid1.ValueChanged, AddressOf Default_Changed
        AddHandler pvidGroup.MouseLeave, AddressOf PvidGrp_MouseLeave
        AddHandler pvidGroup.MouseEnter, AddressOf PvidGrp_MouseEnter
        AddHandler PvlanInDot1QMode.TextChanged, AddressOf Dot1QPvlan_Changed
        ' These MAC-allowed tables all report to the same TableStateChanged handler.
        AddHandler ValrevexGbeMacAllowed8.onTableStateChanged, AddressOf TableStateChanged
        AddHandler ValrevexGbeMacAllowed7.onTableStateChanged, AddressOf TableStateChanged
        AddHandler ValrevexGbeMacAllowed6.onTableStateChanged, AddressOf TableStateChanged
        AddHandler ValrevexGbeMacAllowed5.onTableStateChanged, AddressOf TableStateChanged
        AddHandler ValrevexGbeMacAllowed4.onTableStateChanged, AddressOf TableStateChanged
        AddHandler ValrevexGbeMacAllowed3.onTableStateChanged, AddressOf TableStateChanged
        AddHandler ValrevexGbeMacAllowed2.onTableStateChanged, AddressOf TableStateChanged
        ' These default-QVID controls share Default_Changed with DfltQvid1.
        AddHandler DfltQvid8.ValueChanged, AddressOf Default_Changed
        AddHandler DfltQvid7.ValueChanged, AddressOf Default_Changed
        AddHandler DfltQvid6.ValueChanged, AddressOf Default_Changed
    End Sub

End Class
