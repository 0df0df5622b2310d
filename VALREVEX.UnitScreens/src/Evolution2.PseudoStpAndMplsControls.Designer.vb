Imports ValrevexControls

Partial Class Evolution2
    Inherits UnitBaseControl

    Friend WithEvents lblPseudoSTP As valrevexHeader
    Friend WithEvents lblPWLabelOut As valrevexHeader
    Friend WithEvents lblTunnelLabelOut As valrevexHeader
    Friend WithEvents lblPWLabelIn As valrevexHeader
    Friend WithEvents lblTunnelLabelIn As valrevexHeader
    Friend WithEvents PseudoStpLanStatus As valrevexLabel
    Friend WithEvents lblPseudoStpLanStatus As valrevexHeader
    Friend WithEvents LanXoverInUse1 As valrevexLabel
    Friend WithEvents lblLanXoverSet1 As valrevexHeader
    Friend WithEvents LanSignalStatus As valrevexLabel
    Friend WithEvents lblLanSignalStatus As valrevexHeader
    Friend WithEvents PseudoStpWanStatus As valrevexLabel
    Friend WithEvents lblPseudoStpWanStatus As valrevexHeader
    Friend WithEvents PWLabelOut As valrevexSpinBoxInt
    Friend WithEvents PWLabelIn As valrevexSpinBoxInt
    Friend WithEvents TunnelLabelOut As valrevexSpinBoxInt
    Friend WithEvents TunnelLabelIn As valrevexSpinBoxInt
    Friend WithEvents grbVtuStatusAndTests As System.Windows.Forms.GroupBox
    Friend WithEvents LocalEuMacAddress As valrevexLabel
    Friend WithEvents EtherType As valrevexLabel
    Friend WithEvents LanXoverSet1 As valrevexLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FiberDistance As valrevexLabel

End Class
