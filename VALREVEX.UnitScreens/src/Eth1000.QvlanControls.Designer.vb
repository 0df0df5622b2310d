Imports ValrevexControls.valrevexGroupBox
Imports ValrevexControls.valrevexLabel
Imports ValrevexControls.valrevexSpinBox

Partial Class Eth1000
    Inherits UnitBaseControl

    Friend WithEvents DfltQvid5 As valrevexSpinBoxInt
    Friend WithEvents DfltQvid4 As valrevexSpinBoxInt
    Friend WithEvents DfltQvid3 As valrevexSpinBoxInt
    Friend WithEvents DfltQvid2 As valrevexSpinBoxInt
    Friend WithEvents QvPanel As System.Windows.Forms.Panel
    Friend WithEvents QvLanMembers1 As valrevexGbeQvLanMembers
    Friend WithEvents lblQvid1 As System.Windows.Forms.Label
    Friend WithEvents lblEgressMode3 As System.Windows.Forms.Label
    Friend WithEvents lblEgressMode2 As System.Windows.Forms.Label
    Friend WithEvents lblEgressMode1 As System.Windows.Forms.Label
    Friend WithEvents lblQvid3 As System.Windows.Forms.Label
    Friend WithEvents lblQvid2 As System.Windows.Forms.Label
    Friend WithEvents QvLanMembers8 As valrevexGbeQvLanMembers
    Friend WithEvents QvLanMembers7 As valrevexGbeQvLanMembers
    Friend WithEvents QvLanMembers6 As valrevexGbeQvLanMembers
    Friend WithEvents QvLanMembers5 As valrevexGbeQvLanMembers
    Friend WithEvents QvLanMembers4 As valrevexGbeQvLanMembers
    Friend WithEvents QvLanMembers3 As valrevexGbeQvLanMembers
    Friend WithEvents QvLanMembers2 As valrevexGbeQvLanMembers
    Friend WithEvents grbFiltering As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexGbeQvFilter1 As valrevexGbeQvFilter
    Friend WithEvents lblVlanNote As System.Windows.Forms.Label
    Friend WithEvents lblVlanNote1 As System.Windows.Forms.Label
    Friend WithEvents PortTypeM As valrevexLabel
    Friend WithEvents GbePvLanMembers1 As GbePvLanMembers
    Friend WithEvents GbePvLanMembers2 As GbePvLanMembers
    Friend WithEvents GbePvLanMembers3 As GbePvLanMembers
    Friend WithEvents GbePvLanMembers4 As GbePvLanMembers
    Friend WithEvents GbePvLanMembers5 As GbePvLanMembers
    Friend WithEvents GbePvLanMembers6 As GbePvLanMembers
    Friend WithEvents GbePvLanMembers7 As GbePvLanMembers
    Friend WithEvents GbePvLanMembers8 As GbePvLanMembers
    Friend WithEvents EtherType As valrevexSpinBoxInt

End Class
