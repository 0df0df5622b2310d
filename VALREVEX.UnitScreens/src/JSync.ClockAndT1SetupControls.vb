Imports Valrevex.Controls
Partial Public Class JSync
    Inherits UnitBaseControl
    ' The allowed tags and values of ShelfForceSource's datapoint, read by Unit and used by ShelfForceSource_DropDown.
    Private m_ForceSourceTags As Byte()
    Private m_ForceSourceValues As String()
    Friend WithEvents ForceBocA As valrevexComboBox
    Friend WithEvents T4BocPortB As valrevexLabel
    Friend WithEvents T4BocPortA As valrevexLabel
    Friend WithEvents T4ForceBocPortA As valrevexComboBox
    Friend WithEvents T4ForceBocPortB As valrevexComboBox
    Friend WithEvents LboPortB As valrevexComboBox
    Friend WithEvents LboPortA As valrevexComboBox
    Friend WithEvents BocinPortB As valrevexLabel
    Friend WithEvents BocinPortA As valrevexLabel
    Friend WithEvents lblLBO As valrevexHeader
    Friend WithEvents lblBOCinPort As valrevexHeader
    Friend WithEvents TabT1Interface As System.Windows.Forms.TabPage
    Friend WithEvents PortAType As valrevexLabel
    Friend WithEvents PortBType As valrevexLabel
    Friend WithEvents FOSErrorsPortB As valrevexLabel
    Friend WithEvents FOSErrorsPortA As valrevexLabel
    Friend WithEvents lblFOSErrorsPort As valrevexHeader
    Friend WithEvents PortAOutType As valrevexLabel
    Friend WithEvents PortBOutType As valrevexLabel
    Friend WithEvents IqlVer As valrevexLabel
    Friend WithEvents Reboot As valrevexComboBox
    Friend WithEvents cmdReboot As System.Windows.Forms.Button
    Friend WithEvents lblClkOkMode As valrevexHeader
    Friend WithEvents grbClockSrcSetup As System.Windows.Forms.GroupBox
    Friend WithEvents grbShelfClockSupply As System.Windows.Forms.GroupBox
    Friend WithEvents grbUnitMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents grbUnitSetup As System.Windows.Forms.GroupBox
    Friend WithEvents grbIstSetup As System.Windows.Forms.GroupBox
    Friend WithEvents grbT1Setup As System.Windows.Forms.GroupBox
    Friend WithEvents lblClkokToL As valrevexHeader
    Friend WithEvents lblClkoktoR As valrevexHeader
    Friend WithEvents ClkoktoL As valrevexLabel
    Friend WithEvents ClkokToR As valrevexLabel
    Friend WithEvents SsmA As valrevexLabel
    Friend WithEvents SsmBC As valrevexLabel
    Friend WithEvents lblCOut As valrevexHeader
    Friend WithEvents lblCOutEnabled As valrevexHeader
    Friend WithEvents Sep1 As System.Windows.Forms.Label
    Friend WithEvents BitsOutPayload As System.Windows.Forms.Label
    Friend WithEvents BitsOutSsm As System.Windows.Forms.Label
    Friend WithEvents BitsOutForceSsm As System.Windows.Forms.Label
    Friend WithEvents BitsOutputPort As System.Windows.Forms.Label
    Friend WithEvents BitsOutType As System.Windows.Forms.Label
    Friend WithEvents IstPort As System.Windows.Forms.Label
    Friend WithEvents T1PortB As System.Windows.Forms.Label
    Friend WithEvents T1PortA As System.Windows.Forms.Label
    Friend WithEvents ClkokL As valrevexLabel
    Friend WithEvents ClkokR As valrevexLabel
    Friend WithEvents ClkokBitsA As valrevexLabel
    Friend WithEvents ClkokBitsB As valrevexLabel
    Friend WithEvents FormatA As valrevexLabel
    Friend WithEvents FormatB As valrevexLabel
    Friend WithEvents ShelfClockEnable As valrevexCheckBox
    Friend WithEvents ClkokMode As valrevexCheckBox
    Friend WithEvents ShelfClockStatus As valrevexLabel
    Friend WithEvents FmtA As valrevexLabel
    Friend WithEvents FmtB As valrevexLabel
    Friend WithEvents TypeBin As valrevexLabel
    Friend WithEvents clkokmd As valrevexCheckBox
    Friend WithEvents PayloadA As System.Windows.Forms.Label
    Friend WithEvents PayloadB As System.Windows.Forms.Label
End Class
