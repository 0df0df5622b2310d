Imports VALREVEX.Defs
Imports VALREVEX.valrevexObjects
Imports VALREVEX.ValrevexControls

Partial Class OC48
    Inherits UnitBaseControl

    Friend WithEvents CvS As valrevexLabel
    Friend WithEvents BerL As valrevexLabel
    Friend WithEvents BerS As valrevexLabel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents tabError As System.Windows.Forms.TabPage
    Friend WithEvents TabHistory As System.Windows.Forms.TabPage
    Friend WithEvents TabVT As System.Windows.Forms.TabPage
    Friend WithEvents B3BerThreshold As valrevexComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents grpPathErrors As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexHistOc121 As valrevexHistOc12
    Friend WithEvents B1CellPeriod As valrevexComboBox
    Friend WithEvents lblB1CellPeriod As valrevexHeader
    Friend WithEvents TabTsi As System.Windows.Forms.TabPage
    Friend WithEvents tabSTS1 As System.Windows.Forms.TabPage
    Friend WithEvents NmsMode As valrevexComboBox
    Friend WithEvents lblNmsMode As valrevexHeader
    Friend WithEvents TabJifport As System.Windows.Forms.TabPage
    Friend WithEvents grpJIFport As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexJIFport As valrevexJIFport
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LoopbackMode As valrevexComboBox
    Friend WithEvents lblLoopbackMode As valrevexHeader
    Friend WithEvents ForceAis As valrevexComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblTimingSource As valrevexHeader
    Friend WithEvents TimingSource As valrevexLabel

    Friend WithEvents PwmVoltage As valrevexLabel
    Friend WithEvents lblPwmVoltage As valrevexHeader
    Friend WithEvents PllVoltage As valrevexLabel
    Friend WithEvents lblPllVoltage As valrevexHeader
    Friend WithEvents Clk2kExtStatus As valrevexLabel
    Friend WithEvents lblClk2kExtStatus As valrevexHeader


    Friend WithEvents TraceFormat As valrevexComboBox
    Friend WithEvents lblTraceFormat As valrevexHeader

    Friend WithEvents lblSsmMode As valrevexHeader
    Friend WithEvents SsmMode As valrevexComboBox
    Friend WithEvents TraceWanted As valrevexTextBox
    Friend WithEvents lblTraceWanted As valrevexHeader
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents StsBypass As valrevexLabel
    Friend WithEvents Sts12 As valrevexLabel
    Friend WithEvents Sts11 As valrevexLabel
    Friend WithEvents Sts10 As valrevexLabel
    Friend WithEvents Sts9 As valrevexLabel
    Friend WithEvents Sts8 As valrevexLabel
    Friend WithEvents Sts7 As valrevexLabel
    Friend WithEvents Sts6 As valrevexLabel
    Friend WithEvents Sts5 As valrevexLabel
    Friend WithEvents Sts4 As valrevexLabel
    Friend WithEvents Sts3 As valrevexLabel
    Friend WithEvents Sts2 As valrevexLabel
    Friend WithEvents Sts1 As valrevexLabel
    Friend WithEvents StsLine As valrevexLabel
    Friend WithEvents StsSection As valrevexLabel
    Friend WithEvents CvPfe12 As valrevexLabel
    Friend WithEvents BerPfe12 As valrevexLabel
    Friend WithEvents CvP12 As valrevexLabel
    Friend WithEvents BerP12 As valrevexLabel
    Friend WithEvents CvPfe11 As valrevexLabel
    Friend WithEvents BerPfe11 As valrevexLabel
    Friend WithEvents CvP11 As valrevexLabel
    Friend WithEvents BerP11 As valrevexLabel
    Friend WithEvents CvPfe10 As valrevexLabel
    Friend WithEvents BerPfe10 As valrevexLabel
    Friend WithEvents CvP10 As valrevexLabel
    Friend WithEvents BerP10 As valrevexLabel
    Friend WithEvents CvPfe9 As valrevexLabel
    Friend WithEvents BerPfe9 As valrevexLabel
    Friend WithEvents CvP9 As valrevexLabel
    Friend WithEvents BerP9 As valrevexLabel
    Friend WithEvents CvPfe8 As valrevexLabel
    Friend WithEvents BerPfe8 As valrevexLabel
    Friend WithEvents CvP8 As valrevexLabel
    Friend WithEvents BerP8 As valrevexLabel
    Friend WithEvents CvPfe7 As valrevexLabel
End Class
