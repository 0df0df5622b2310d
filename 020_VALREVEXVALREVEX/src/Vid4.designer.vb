Imports VALREVEX.DEFS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Vid4
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents tabVIO4 As System.Windows.Forms.TabControl
    Friend WithEvents grbVideoSource As System.Windows.Forms.GroupBox
    Friend WithEvents VideoSourceBoot As valrevexComboBox
    Friend WithEvents VideoSourceForce As valrevexComboBox
    Friend WithEvents lblVideoSourceBoot As valrevexHeader
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents grbUnitID As System.Windows.Forms.GroupBox
    Friend WithEvents grbUnitLocation As System.Windows.Forms.GroupBox
    Friend WithEvents Rack As valrevexSpinBoxInt
    Friend WithEvents Shelf As valrevexSpinBoxInt
    Friend WithEvents lblShelf As valrevexHeader
    Friend WithEvents lblRack As valrevexHeader
    Friend WithEvents lblSlot As valrevexHeader
    Friend WithEvents CC1Line As valrevexComboBox

    Friend WithEvents CC1Left As valrevexComboBox
    Friend WithEvents grbVport As System.Windows.Forms.GroupBox
    Friend WithEvents VportCount As valrevexLabel
    Friend WithEvents VportBer As valrevexLabel
    Friend WithEvents VmVport As valrevexLabel
    Friend WithEvents VmVna As valrevexLabel
    Friend WithEvents PaddleBoard As valrevexLabel
    Friend WithEvents lblPaddleBoard As valrevexHeader
    Friend WithEvents lblVportBer As valrevexHeader
    Friend WithEvents grbUnitMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents Vcxo As valrevexLabel
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblVcxo As valrevexHeader
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Slot As valrevexSpinBoxInt
    Friend WithEvents VideoSourceWanted As valrevexLabel
    Friend WithEvents VideoSourceInUse As valrevexLabel
    Friend WithEvents StreamRateBoot As valrevexComboBox
    Friend WithEvents lblVideoStreamRate As valrevexHeader
    Friend WithEvents ValrevexLabel4 As valrevexLabel
    Friend WithEvents ValrevexLabel9 As valrevexLabel
    Friend WithEvents ValrevexLabel11 As valrevexLabel
    Friend WithEvents ValrevexLabel13 As valrevexLabel
    Friend WithEvents StreamRateWanted As valrevexLabel
    Friend WithEvents StreamRateInUse As valrevexLabel
    Friend WithEvents StreamRateForce As valrevexComboBox
    Friend WithEvents ClrCounters As valrevexCheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexComboBox2 As valrevexComboBox
    Friend WithEvents ValrevexHeader14 As valrevexHeader
    Friend WithEvents ValrevexHeader3 As valrevexHeader
    Friend WithEvents lblMpegRateRcv As valrevexHeader
    Friend WithEvents MpegRateRcv As valrevexLabel
    Friend WithEvents MpegRateXmt As valrevexLabel
    Friend WithEvents lblMpegRateXmt As valrevexHeader
    Friend WithEvents UnitStatus As valrevexLabel
    Friend WithEvents lblUnitStatus As valrevexHeader
    Friend WithEvents tabIn As TabPage
    Friend WithEvents tabOut As TabPage
    Friend WithEvents VportStatus As valrevexLabel
    Friend WithEvents lblVportStatus As valrevexHeader
    Friend WithEvents VideoInputStatus As valrevexLabel
    Friend WithEvents lblVideoInputStatus As valrevexHeader
    Friend WithEvents VideoInputAlertEnabled As valrevexCheckBox
    Friend WithEvents SyncMode As valrevexComboBox
    Friend WithEvents tabMB As TabPage
    Friend WithEvents tabSB As TabPage
    Friend WithEvents tcMB As TabControl
    Friend WithEvents tpBasicSetupMB As TabPage
    Friend WithEvents grbBasicSetupMB1 As System.Windows.Forms.GroupBox
    Friend WithEvents InterfaceTypeMB1 As valrevexHeader
    Friend WithEvents AddressModeMB1 As valrevexComboBox
    Friend WithEvents rbVnaMB1 As RadioButtonColored
    Friend WithEvents rbBroadcastMB1 As RadioButtonColored
    Friend WithEvents FarVnaNumMB1 As valrevexSpinBoxInt
    Friend WithEvents FarVportVnaMB1 As valrevexComboBox
    Friend WithEvents FarVnaMultMB1 As valrevexSpinBoxInt
    Friend WithEvents FarVportBrdcMB1 As valrevexComboBox
    Friend WithEvents lblFarVnaNumMB1 As valrevexHeader
    Friend WithEvents lblFarVnaMultMB1 As valrevexHeader
    Friend WithEvents lblFarVportBrdcMB1 As valrevexHeader
    Friend WithEvents lblFarVportVnaMB1 As valrevexHeader
    Friend WithEvents grbEchoMB1 As GroupBox
    Friend WithEvents GroupEnabledMB1 As valrevexCheckBox
    Friend WithEvents EchoGroupMB1 As valrevexSpinBoxInt
    Friend WithEvents lblEchoGroupMB1 As valrevexHeader
    Friend WithEvents lblInterfaceTypeMB1 As valrevexHeader
    Friend WithEvents lblAddressModeMB1 As valrevexHeader
End Class
