<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ETHR
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabJvtStatus As System.Windows.Forms.TabPage
    Friend WithEvents TabEther As System.Windows.Forms.TabPage
    Friend WithEvents TabJvtData As System.Windows.Forms.TabPage
    Friend WithEvents grbJvtSel As System.Windows.Forms.GroupBox
    Friend WithEvents Jvt7 As System.Windows.Forms.RadioButton
    Friend WithEvents Jvt6 As System.Windows.Forms.RadioButton
    Friend WithEvents Jvt5 As System.Windows.Forms.RadioButton
    Friend WithEvents Jvt4 As System.Windows.Forms.RadioButton
    Friend WithEvents Jvt3 As System.Windows.Forms.RadioButton
    Friend WithEvents Jvt2 As System.Windows.Forms.RadioButton
    Friend WithEvents Jvt1 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlLegend As System.Windows.Forms.Panel
    Friend WithEvents lblV5 As System.Windows.Forms.Label
    Friend WithEvents lblV2 As System.Windows.Forms.Label
    Friend WithEvents lblV1 As System.Windows.Forms.Label
    Friend WithEvents grbJvtData As System.Windows.Forms.GroupBox
    Friend WithEvents grbConfig As System.Windows.Forms.GroupBox
    Friend WithEvents SpTree As valrevexObjects.valrevexComboBox
    Friend WithEvents lblSpTree As valrevexObjects.valrevexHeader
    Friend WithEvents PortSel As valrevexObjects.valrevexComboBox
    Friend WithEvents grpType As valrevexObjects.valrevexComboBox
    Friend WithEvents PortInUse As valrevexObjects.valrevexLabel
    Friend WithEvents lblPortInUse As valrevexObjects.valrevexHeader
    Friend WithEvents lblPortSel As valrevexObjects.valrevexHeader
    Friend WithEvents lblGrpType As valrevexObjects.valrevexHeader
    Friend WithEvents grbEtherAlarms As System.Windows.Forms.GroupBox
    Friend WithEvents CompLinkALm As valrevexObjects.valrevexLabel
    Friend WithEvents lblCompLinkAlm As valrevexObjects.valrevexHeader
    Friend WithEvents grbFrameCount As System.Windows.Forms.GroupBox
    Friend WithEvents Lan2Jif As valrevexObjects.valrevexLabel
    Friend WithEvents lblLan2Jif As valrevexObjects.valrevexHeader
    Friend WithEvents Jif2Lan As valrevexObjects.valrevexLabel
    Friend WithEvents MacOv As valrevexObjects.valrevexLabel
    Friend WithEvents BypassOv As valrevexObjects.valrevexLabel
    Friend WithEvents lblJif2Lan As valrevexObjects.valrevexHeader
    Friend WithEvents lblMacOv As valrevexObjects.valrevexHeader
    Friend WithEvents lblBypassOv As valrevexObjects.valrevexHeader
    Friend WithEvents Bypass As valrevexObjects.valrevexLabel
    Friend WithEvents lblBypass As valrevexObjects.valrevexHeader
    Friend WithEvents InputBad As valrevexObjects.valrevexLabel
    Friend WithEvents lblInputBad As valrevexObjects.valrevexHeader
    Friend WithEvents InFromLanOv As valrevexObjects.valrevexLabel
    Friend WithEvents InFromLan As valrevexObjects.valrevexLabel
    Friend WithEvents Out2LanOv As valrevexObjects.valrevexLabel
    Friend WithEvents lblInFromLanOv As valrevexObjects.valrevexHeader
    Friend WithEvents lblInFromLan As valrevexObjects.valrevexHeader
    Friend WithEvents lblOut2LanOv As valrevexObjects.valrevexHeader
    Friend WithEvents Out2Lan As valrevexObjects.valrevexLabel
    Friend WithEvents lblOut2Lan As valrevexObjects.valrevexHeader
    Friend WithEvents Crc8Es As valrevexObjects.valrevexLabel
    Friend WithEvents JifRxOv As valrevexObjects.valrevexLabel
    Friend WithEvents JifRx As valrevexObjects.valrevexLabel
    Friend WithEvents lblCrc8Es As valrevexObjects.valrevexHeader
    Friend WithEvents lblJifRcvOvSec As valrevexObjects.valrevexHeader
    Friend WithEvents lblJifRcv As valrevexObjects.valrevexHeader
    Friend WithEvents JifTx As valrevexObjects.valrevexLabel
    Friend WithEvents lblJifTx As valrevexObjects.valrevexHeader
    Friend WithEvents lblTemperature As valrevexObjects.valrevexHeader
    Friend WithEvents Temperature As valrevexObjects.valrevexLabel
    Friend WithEvents grbJvt As System.Windows.Forms.GroupBox
    Friend WithEvents lblThresh As valrevexObjects.valrevexHeader
    Friend WithEvents Thresh As valrevexObjects.valrevexComboBox
    Friend WithEvents FCnt7 As valrevexObjects.valrevexLabel
    Friend WithEvents LCnt7 As valrevexObjects.valrevexLabel
    Friend WithEvents FBer7 As valrevexObjects.valrevexLabel
    Friend WithEvents LBer7 As valrevexObjects.valrevexLabel
    Friend WithEvents RcvByte7 As valrevexObjects.valrevexLabel
    Friend WithEvents Status7 As valrevexObjects.valrevexLabel
    Friend WithEvents Vt7 As valrevexObjects.valrevexLabel
    Friend WithEvents FCnt6 As valrevexObjects.valrevexLabel
    Friend WithEvents LCnt6 As valrevexObjects.valrevexLabel
End Class
