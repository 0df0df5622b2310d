Option Explicit On

Partial Class Eth100
    Inherits UnitBaseControl

    Friend WithEvents LanAgingTime As valrevexControls.valrevexComboBox
    Friend WithEvents lblLanAgingTime As valrevexControls.valrevexHeader
    Friend WithEvents clrLanMacTbl As valrevexControls.valrevexCheckBox
    Friend WithEvents copyP1 As valrevexControls.valrevexCheckBox
    Friend WithEvents lblVtuEntries As valrevexControls.valrevexHeader
    Friend WithEvents VtuEntries As valrevexControls.valrevexLabel
    Friend WithEvents Port0 As System.Windows.Forms.RadioButton
    Friend WithEvents lblMulticastOut0 As valrevexControls.valrevexHeader
    Friend WithEvents Port10 As System.Windows.Forms.RadioButton
    Friend WithEvents Port0a As System.Windows.Forms.RadioButton
    Friend WithEvents QvFilter As valrevexControls.valrevexCheckBox
    Friend WithEvents Multi As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents MacStatL As valrevexControls.valrevexLabel
    Friend WithEvents MacStatR As valrevexControls.valrevexLabel
    Friend WithEvents MacLft As System.Windows.Forms.Label
    Friend WithEvents MacRt As System.Windows.Forms.Label
    Friend WithEvents NumSlots1 As valrevexControls.valrevexLabel
    Friend WithEvents Topology2 As valrevexControls.valrevexLabel
    Friend WithEvents Lineportmode2 As valrevexControls.valrevexLabel
    Friend WithEvents SlotStatusR1 As valrevexControls.valrevexLabel
    Friend WithEvents grbEtherPort0 As System.Windows.Forms.GroupBox
    Friend WithEvents VLanId0 As valrevexControls.valrevexComboBox
    Friend WithEvents PortStatus0 As valrevexControls.valrevexLabel
    Friend WithEvents LanMode0 As System.Windows.Forms.Label
    Friend WithEvents LanRate0 As System.Windows.Forms.Label
    Friend WithEvents AlmEnable0 As valrevexControls.valrevexCheckBox
    Friend WithEvents Assigned0 As valrevexControls.valrevexCheckBox
    Friend WithEvents LanType0 As valrevexControls.valrevexLabel
    Friend WithEvents ValrevexHeader1 As valrevexControls.valrevexHeader
    Friend WithEvents ValrevexHeader2 As valrevexControls.valrevexHeader
    Friend WithEvents ValrevexHeader3 As valrevexControls.valrevexHeader
    Friend WithEvents ValrevexHeader4 As valrevexControls.valrevexHeader
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LinkStatus As valrevexControls.valrevexLabel

End Class
