' Creates the designer controls, then subscribes handlers to text changes on the P, Q, R and S
' field groups and to events on slot S, so edits in those boxes reach the control's mode, receive,
' status, tie-cable and slot logic.
Partial Public Class JIFS : Inherits UnitBaseControl

    Public Sub New()
        InitializeComponent()
        AddHandler OutputP.TextChanged, AddressOf ModeP_Changed
        ' All four receive boxes share Rcv_TextChanged, while each output, status and tie-cable
        ' box has its own per-letter handler.
        AddHandler RcvP.TextChanged, AddressOf Rcv_TextChanged
        AddHandler StatusP.TextChanged, AddressOf StatusP_TextChanged
        AddHandler OutputQ.TextChanged, AddressOf ModeQ_Changed
        AddHandler RcvQ.TextChanged, AddressOf Rcv_TextChanged
        AddHandler StatusQ.TextChanged, AddressOf StatusQ_TextChanged
        AddHandler OutputR.TextChanged, AddressOf ModeR_Changed
        AddHandler RcvR.TextChanged, AddressOf Rcv_TextChanged
        AddHandler StatusR.TextChanged, AddressOf StatusR_TextChanged
        AddHandler OutputS.TextChanged, AddressOf ModeS_Changed
        AddHandler RcvS.TextChanged, AddressOf Rcv_TextChanged
        AddHandler StatusS.TextChanged, AddressOf StatusS_TextChanged
        AddHandler TieCableP.TextChanged, AddressOf TieCableP_TextChanged
        AddHandler TieCableQ.TextChanged, AddressOf TieCableQ_TextChanged
        AddHandler TieCableR.TextChanged, AddressOf TieCableR_TextChanged
        AddHandler TieCableS.TextChanged, AddressOf TieCableS_TextChanged
        ' Slot S is the only slot box subscribed in this constructor, for its drop-down, combo
        ' value change and text change.
        AddHandler SlotS.DropDown, AddressOf SlotS_DropDown
        AddHandler SlotS.OnCbValueChanged, AddressOf ReassignCommPathElement
        AddHandler SlotS.TextChanged, AddressOf SlotS_Changed
    End Sub

End Class
