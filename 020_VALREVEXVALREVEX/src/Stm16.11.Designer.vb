<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Stm16
    Inherits UnitBaseControl

    Friend WithEvents lblInvalidAttempts As Defs.valrevexHeader
    Friend WithEvents grbFirmware As System.Windows.Forms.GroupBox
    Friend WithEvents grbPackage2 As System.Windows.Forms.GroupBox
    Friend WithEvents Package2Status As Defs.valrevexLabel
    Friend WithEvents lblPackage2Status As Defs.valrevexHeader
    Friend WithEvents Package2CRC3 As Defs.valrevexLabel
    Friend WithEvents lblPackage2CRC3 As Defs.valrevexHeader
    Friend WithEvents Package2CRC1 As Defs.valrevexLabel
    Friend WithEvents lblPackage2CRC1 As Defs.valrevexHeader
    Friend WithEvents Package2CRC2 As Defs.valrevexLabel
    Friend WithEvents Package2Version As Defs.valrevexLabel
    Friend WithEvents lblPackage2Version As Defs.valrevexHeader
    Friend WithEvents lblPackage2CRC2 As Defs.valrevexHeader
    Friend WithEvents grbPackage1 As System.Windows.Forms.GroupBox
    Friend WithEvents Package1Status As Defs.valrevexLabel
    Friend WithEvents lblPackage1Status As Defs.valrevexHeader
    Friend WithEvents Package1CRC3 As Defs.valrevexLabel
    Friend WithEvents lblPackage1CRC3 As Defs.valrevexHeader
    Friend WithEvents Package1CRC1 As Defs.valrevexLabel
    Friend WithEvents lblPackage1CRC1 As Defs.valrevexHeader
    Friend WithEvents Package1CRC2 As Defs.valrevexLabel
    Friend WithEvents Package1Version As Defs.valrevexLabel
    Friend WithEvents lblPackage1Version As Defs.valrevexHeader
    Friend WithEvents lblPackage1CRC2 As Defs.valrevexHeader
    Friend WithEvents TifportRate3 As Defs.valrevexComboBox
    Friend WithEvents TifportRate2 As Defs.valrevexComboBox
    Friend WithEvents TifportRate1 As Defs.valrevexComboBox
    Friend WithEvents Vc4Container1 As Vc4Container
    Friend WithEvents Vc4Container2 As Vc4Container
    Friend WithEvents Vc4Container3 As Vc4Container
    Friend WithEvents Vc4Container4 As Vc4Container
    Friend WithEvents TsiMain As TsiSTM16
    Friend WithEvents TabTsiBackup As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TsiBackup As TsiSTM16
    Friend WithEvents grpTIFportBackup As System.Windows.Forms.GroupBox
    Friend WithEvents TuTifportRateB3 As Defs.valrevexComboBox
    Friend WithEvents TuTifportRateB2 As Defs.valrevexComboBox
    Friend WithEvents TuTifportRateB1 As Defs.valrevexComboBox
    Friend WithEvents TIFportBackup As Defs.valrevexTIFport
    Friend WithEvents NMSMain As Defs.valrevexStm4Nms
    Friend WithEvents VC4BackupTabControl As System.Windows.Forms.TabControl
    Friend WithEvents StsBackupTab1 As System.Windows.Forms.TabPage
    Friend WithEvents StsBackupTab2 As System.Windows.Forms.TabPage
    Friend WithEvents StsBackupTab3 As System.Windows.Forms.TabPage
    Friend WithEvents StsBackupTab4 As System.Windows.Forms.TabPage
    Friend WithEvents Vc4BckpContainer1 As Vc4BckpContainer
    Friend WithEvents Vc4BckpContainer2 As Vc4BckpContainer
    Friend WithEvents Vc4BckpContainer3 As Vc4BckpContainer
    Friend WithEvents Vc4BckpContainer4 As Vc4BckpContainer
    Friend WithEvents BootPackage1 As Defs.valrevexCheckBox
    Friend WithEvents Reboot1 As Defs.valrevexCheckBox
    Friend WithEvents BootPackage2 As Defs.valrevexCheckBox
    Friend WithEvents Reboot2 As Defs.valrevexCheckBox

End Class
