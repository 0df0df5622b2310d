<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class _4WVF28
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents grbAddress As System.Windows.Forms.GroupBox
    Friend WithEvents lblSlot As valrevexHeader
    Friend WithEvents lblShelf As valrevexHeader
    Friend WithEvents lblRack As valrevexHeader
    Friend WithEvents grbSignalMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents Rack As valrevexSpinBoxInt
    Friend WithEvents Slot As valrevexSpinBoxInt
    Friend WithEvents Shelf As valrevexSpinBoxInt
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents lblUnitStatus As valrevexHeader
    Friend WithEvents CommonPanel As System.Windows.Forms.Panel
    Friend WithEvents UnitStatus As valrevexLabel
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents tabMain As System.Windows.Forms.TabPage
    Friend WithEvents grbFirmware As GroupBox
    Friend WithEvents grbPackage2 As GroupBox
    Friend WithEvents BootPackage2 As valrevexCheckBox
    Friend WithEvents Reboot2 As valrevexCheckBox
    Friend WithEvents Package2Status As valrevexLabel
    Friend WithEvents lblPackage2Status As valrevexHeader
    Friend WithEvents Package2Version As valrevexLabel
    Friend WithEvents lblPackage2Version As valrevexHeader
    Friend WithEvents grbPackage1 As GroupBox
    Friend WithEvents BootPackage1 As valrevexCheckBox
    Friend WithEvents Reboot1 As valrevexCheckBox
    Friend WithEvents Package1Status As valrevexLabel
    Friend WithEvents lblPackage1Status As valrevexHeader
    Friend WithEvents Package1Version As valrevexLabel
    Friend WithEvents lblPackage1Version As valrevexHeader
    Friend WithEvents grbCircuitAddress2 As GroupBox
    Friend WithEvents Addressable2 As valrevexCheckBox
    Friend WithEvents XmtAddress2 As valrevexSpinBoxInt
    Friend WithEvents lblXmtAddress2 As valrevexHeader
    Friend WithEvents RcvAddress2 As valrevexLabel
    Friend WithEvents ExpAddress2 As valrevexSpinBoxInt
    Friend WithEvents lblExpAddress2 As valrevexHeader
    Friend WithEvents lblRcvAddress2 As valrevexHeader
    Friend WithEvents grbVFSetup2 As GroupBox
    Friend WithEvents RcvLevel2 As valrevexSpinBoxDec
    Friend WithEvents XmtLevel2 As valrevexSpinBoxDec
    Friend WithEvents lblRcvLevel2 As valrevexHeader
    Friend WithEvents lblXmtLevel2 As valrevexHeader
    Friend WithEvents grbSignallingMonitor2 As GroupBox
    Friend WithEvents E_Status2 As valrevexLabel
    Friend WithEvents M_Status2 As valrevexLabel
    Friend WithEvents lblM_Status2 As valrevexHeader
    Friend WithEvents lblE_Status2 As valrevexHeader
    Friend WithEvents grbSignalSetup2 As GroupBox
    Friend WithEvents OffHookPattern2 As valrevexComboBox
    Friend WithEvents lblOffHookPattern2 As valrevexHeader
    Friend WithEvents OnHookPattern2 As valrevexComboBox
    Friend WithEvents lblOnHookPattern2 As valrevexHeader
    Friend WithEvents SignallingType2 As valrevexComboBox
    Friend WithEvents lblSignallingType2 As valrevexHeader
    Friend WithEvents grbChannelSetup2 As GroupBox
    Friend WithEvents PCMcode2 As valrevexComboBox
    Friend WithEvents lblPCMcode2 As valrevexHeader
    Friend WithEvents Channel2 As valrevexComboBox
    Friend WithEvents lblChannel2 As valrevexHeader
    Friend WithEvents grbTestSetup2 As GroupBox
    Friend WithEvents cb1kHz0dBmTone2 As valrevexComboBox
    Friend WithEvents lbl1kHz0dBmTone2 As valrevexHeader
    Friend WithEvents Loopback2 As valrevexComboBox
    Friend WithEvents lblLoopback2 As valrevexHeader
    Friend WithEvents XmtSigTestMode2 As valrevexComboBox
    Friend WithEvents lblXmtSigTestMode2 As valrevexHeader
    Friend WithEvents RcvSigTestMode2 As valrevexComboBox
    Friend WithEvents lblRcvSigTestMode2 As valrevexHeader
    Friend WithEvents grbCircuitAddress3 As GroupBox
    Friend WithEvents Addressable3 As valrevexCheckBox
    Friend WithEvents XmtAddress3 As valrevexSpinBoxInt
    Friend WithEvents lblXmtAddress3 As valrevexHeader
    Friend WithEvents RcvAddress3 As valrevexLabel
    Friend WithEvents ExpAddress3 As valrevexSpinBoxInt
    Friend WithEvents lblExpAddress3 As valrevexHeader
    Friend WithEvents lblRcvAddress3 As valrevexHeader
    Friend WithEvents grbVFSetup3 As GroupBox
    Friend WithEvents RcvLevel3 As valrevexSpinBoxDec
    Friend WithEvents XmtLevel3 As valrevexSpinBoxDec
    Friend WithEvents lblRcvLevel3 As valrevexHeader
    Friend WithEvents lblXmtLevel3 As valrevexHeader
    Friend WithEvents grbSignallingMonitor3 As GroupBox
End Class
