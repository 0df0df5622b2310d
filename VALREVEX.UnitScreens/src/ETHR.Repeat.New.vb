' Sets up the ETHR screen once the designer code has built its controls. The six RcvByte boxes are
' wired to one shared text-change handler, and the six Status boxes to another. The Relative
' control gets hover and check handlers. Each listed label gets its own pair of mouse-enter and
' mouse-leave handlers.
Imports VALREVEX.VALREVEX.Defs

Public Class ETHR

    Public Sub New()
        InitializeComponent()
        ' Every RcvByte box reports to the same Rcv_TextChanged, and every Status box to
        ' Status_TextChanged. Those two handlers can tell the boxes apart only through their
        ' sender argument.
        AddHandler RcvByte6.TextChanged, AddressOf Rcv_TextChanged
        AddHandler Status6.TextChanged, AddressOf Status_TextChanged
        AddHandler RcvByte5.TextChanged, AddressOf Rcv_TextChanged
        AddHandler Status5.TextChanged, AddressOf Status_TextChanged
        AddHandler RcvByte4.TextChanged, AddressOf Rcv_TextChanged
        AddHandler Status4.TextChanged, AddressOf Status_TextChanged
        AddHandler RcvByte3.TextChanged, AddressOf Rcv_TextChanged
        AddHandler Status3.TextChanged, AddressOf Status_TextChanged
        AddHandler RcvByte2.TextChanged, AddressOf Rcv_TextChanged
        AddHandler Status2.TextChanged, AddressOf Status_TextChanged
        AddHandler RcvByte1.TextChanged, AddressOf Rcv_TextChanged
        AddHandler Status1.TextChanged, AddressOf Status_TextChanged
        ' Relative is hooked for three events: the pointer entering it, the pointer leaving it,
        ' and a change to its checked state.
        AddHandler Relative.MouseLeave, AddressOf Relative_MouseLeave
        AddHandler Relative.MouseEnter, AddressOf Relative_MouseEnter
        AddHandler Relative.CheckedChanged, AddressOf Relative_CheckedChanged
        ' From here on, each label has its own enter and leave handlers rather than shared ones.
        ' Hover behaviour can therefore differ from one label to the next.
        AddHandler lbljtx.MouseLeave, AddressOf lbljtx_MouseLeave
        AddHandler lbljtx.MouseEnter, AddressOf lbljtx_MouseEnter
        AddHandler lbljrx.MouseLeave, AddressOf lbljrx_MouseLeave
        AddHandler lbljrx.MouseEnter, AddressOf lbljrx_MouseEnter
        AddHandler lbljrov.MouseLeave, AddressOf lbljrov_MouseLeave
        AddHandler lbljrov.MouseEnter, AddressOf lbljrov_MouseEnter
        AddHandler lbloplan.MouseLeave, AddressOf lbloplan_MouseLeave
        AddHandler lbloplan.MouseEnter, AddressOf lbloplan_MouseEnter
        AddHandler lblopov.MouseLeave, AddressOf lblopov_MouseLeave
        AddHandler lblopov.MouseEnter, AddressOf lblopov_MouseEnter
        AddHandler lbliplan.MouseLeave, AddressOf lbliplan_MouseLeave
        AddHandler lbliplan.MouseEnter, AddressOf lbliplan_MouseEnter
        AddHandler lblipov.MouseLeave, AddressOf lblipov_MouseLeave
        AddHandler lblipov.MouseEnter, AddressOf lblipov_MouseEnter
        AddHandler lblcrc8.MouseLeave, AddressOf lblcrc8_MouseLeave
        AddHandler lblcrc8.MouseEnter, AddressOf lblcrc8_MouseEnter
        AddHandler lblipbad.MouseLeave, AddressOf lblipbad_MouseLeave
        AddHandler lblipbad.MouseEnter, AddressOf lblipbad_MouseEnter
        AddHandler lbltxbypass.MouseLeave, AddressOf lbltxbypass_MouseLeave
        AddHandler lbltxbypass.MouseEnter, AddressOf lbltxbypass_MouseEnter
        AddHandler lbltxbypov.MouseLeave, AddressOf lbltxbypov_MouseLeave
        AddHandler lbltxbypov.MouseEnter, AddressOf lbltxbypov_MouseEnter
        AddHandler lblmacaddrov.MouseLeave, AddressOf lblmacaddrov_MouseLeave
        AddHandler lblmacaddrov.MouseEnter, AddressOf lblmacaddrov_MouseEnter
        AddHandler lblbj2l.MouseLeave, AddressOf lblbj2l_MouseLeave
        AddHandler lblbj2l.MouseEnter, AddressOf lblbj2l_MouseEnter
        AddHandler lblbl2j.MouseLeave, AddressOf lblbl2j_MouseLeave
        AddHandler lblbl2j.MouseEnter, AddressOf lblbl2j_MouseEnter
    End Sub

End Class
