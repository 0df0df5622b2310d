Imports VALREVEX

Partial Class ET10
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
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
    Friend WithEvents SpTree As valrevexComboBox
    Friend WithEvents lblSpTree As valrevexHeader
    Friend WithEvents PortSel As valrevexComboBox
    Friend WithEvents grpType As valrevexComboBox
    Friend WithEvents PortInUse As valrevexLabel
    Friend WithEvents lblPortInUse As valrevexHeader
    Friend WithEvents lblPortSel As valrevexHeader
    Friend WithEvents lblGrpType As valrevexHeader
    Friend WithEvents grbEtherAlarms As System.Windows.Forms.GroupBox
    Friend WithEvents grbFrameCount As System.Windows.Forms.GroupBox
    Friend WithEvents Lan2Jif As valrevexLabel
    Friend WithEvents lblLan2Jif As valrevexHeader
    Friend WithEvents Jif2Lan As valrevexLabel
    Friend WithEvents MacOv As valrevexLabel
    Friend WithEvents BypassOv As valrevexLabel
    Friend WithEvents lblJif2Lan As valrevexHeader
    Friend WithEvents lblMacOv As valrevexHeader
    Friend WithEvents lblBypassOv As valrevexHeader
    Friend WithEvents Bypass As valrevexLabel
    Friend WithEvents lblBypass As valrevexHeader
    Friend WithEvents InputBad As valrevexLabel
    Friend WithEvents lblInputBad As valrevexHeader
    Friend WithEvents InFromLanOv As valrevexLabel
    Friend WithEvents InFromLan As valrevexLabel
    Friend WithEvents Out2LanOv As valrevexLabel
    Friend WithEvents lblInFromLanOv As valrevexHeader
    Friend WithEvents lblInFromLan As valrevexHeader
    Friend WithEvents lblOut2LanOv As valrevexHeader
    Friend WithEvents Out2Lan As valrevexLabel
    Friend WithEvents lblOut2Lan As valrevexHeader
    Friend WithEvents Crc8Es As valrevexLabel
    Friend WithEvents JifRxOv As valrevexLabel
    Friend WithEvents JifRx As valrevexLabel
    Friend WithEvents lblCrc8Es As valrevexHeader
    Friend WithEvents lblJifRcvOvSec As valrevexHeader
    Friend WithEvents lblJifRcv As valrevexHeader
    Friend WithEvents JifTx As valrevexLabel
    Friend WithEvents lblJifTx As valrevexHeader
    Friend WithEvents lblTemperature As valrevexHeader
    Friend WithEvents Temperature As valrevexLabel
    Friend WithEvents grbJvt As System.Windows.Forms.GroupBox
    Friend WithEvents lblThresh As valrevexHeader
    Friend WithEvents Thresh As valrevexComboBox
    Friend WithEvents FCnt7 As valrevexLabel
    Friend WithEvents LCnt7 As valrevexLabel
    Friend WithEvents FBer7 As valrevexLabel
    Friend WithEvents LBer7 As valrevexLabel
    Friend WithEvents RcvByte7 As valrevexLabel
    Friend WithEvents Status7 As valrevexLabel
    Friend WithEvents Vt7 As valrevexLabel
    Friend WithEvents FCnt6 As valrevexLabel
    Friend WithEvents LCnt6 As valrevexLabel
    Friend WithEvents FBer6 As valrevexLabel
    Friend WithEvents LBer6 As valrevexLabel
    Friend WithEvents RcvByte6 As valrevexLabel
    Friend WithEvents Status6 As valrevexLabel
    Friend WithEvents Vt6 As valrevexLabel
    Friend WithEvents FCnt5 As valrevexLabel
    Friend WithEvents LCnt5 As valrevexLabel
    Friend WithEvents FBer5 As valrevexLabel
    Friend WithEvents LBer5 As valrevexLabel
    Friend WithEvents RcvByte5 As valrevexLabel
    Friend WithEvents Status5 As valrevexLabel
    Friend WithEvents Vt5 As valrevexLabel
    Friend WithEvents FCnt4 As valrevexLabel
    Friend WithEvents LCnt4 As valrevexLabel
    Friend WithEvents FBer4 As valrevexLabel
    Friend WithEvents LBer4 As valrevexLabel

End Class
