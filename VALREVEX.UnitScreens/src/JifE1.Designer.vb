<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JifE1
    Inherits UnitBaseControl

    Private first As Integer

    'Control overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents UnitTemperature As ValrevexControls.valrevexLabel
    Friend WithEvents lblUnitTemperature As ValrevexControls.valrevexHeader
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabJvtStatus As System.Windows.Forms.TabPage
    Friend WithEvents lblPriority As ValrevexControls.valrevexHeader
    Friend WithEvents lblJvtS As System.Windows.Forms.Label
    Friend WithEvents lblOutput As ValrevexControls.valrevexHeader
    Friend WithEvents lblStatus As ValrevexControls.valrevexHeader
    Friend WithEvents lblThreshold As ValrevexControls.valrevexHeader
    Friend WithEvents PriorityS As ValrevexControls.valrevexComboBox
    Friend WithEvents OutputS As ValrevexControls.valrevexLabel
    Friend WithEvents ThreshS As ValrevexControls.valrevexComboBox
    Friend WithEvents grbJvtS As System.Windows.Forms.GroupBox
    Friend WithEvents lblLineCode As ValrevexControls.valrevexHeader
    Friend WithEvents LineCodeS As ValrevexControls.valrevexComboBox
    Friend WithEvents TabJvtData As System.Windows.Forms.TabPage
    Friend WithEvents grbJvtSel As System.Windows.Forms.GroupBox
    Friend WithEvents grbJvtData As System.Windows.Forms.GroupBox
    Friend WithEvents pnlLegend As System.Windows.Forms.Panel
    Friend WithEvents lblV5 As System.Windows.Forms.Label
    Friend WithEvents lblV2 As System.Windows.Forms.Label
    Friend WithEvents lblV1 As System.Windows.Forms.Label
    Friend WithEvents LineCodeR As ValrevexControls.valrevexComboBox
    Friend WithEvents LineCodeQ As ValrevexControls.valrevexComboBox
    Friend WithEvents ThreshR As ValrevexControls.valrevexComboBox
    Friend WithEvents OutputR As ValrevexControls.valrevexLabel
    Friend WithEvents PriorityR As ValrevexControls.valrevexComboBox
    Friend WithEvents lblJvtR As System.Windows.Forms.Label
    Friend WithEvents ThreshQ As ValrevexControls.valrevexComboBox
    Friend WithEvents OutputQ As ValrevexControls.valrevexLabel
    Friend WithEvents PriorityQ As ValrevexControls.valrevexComboBox
    Friend WithEvents lblJvtQ As System.Windows.Forms.Label
    Friend WithEvents ForceS As ValrevexControls.valrevexComboBox
    Friend WithEvents lblForce As ValrevexControls.valrevexHeader
    Friend WithEvents ForceR As ValrevexControls.valrevexComboBox
    Friend WithEvents ForceQ As ValrevexControls.valrevexComboBox
    Friend WithEvents lblJvtSlot As ValrevexControls.valrevexHeader
    Friend WithEvents lblSoy As ValrevexControls.valrevexHeader
    Friend WithEvents SoyS As ValrevexControls.valrevexComboBox
    Friend WithEvents SoyR As ValrevexControls.valrevexComboBox
    Friend WithEvents SoyQ As ValrevexControls.valrevexComboBox
    Friend WithEvents grbDS1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblTemperature As ValrevexControls.valrevexHeader
    Friend WithEvents Temperature As ValrevexControls.valrevexLabel
    Friend WithEvents Jvt3 As System.Windows.Forms.RadioButton
    Friend WithEvents Jvt2 As System.Windows.Forms.RadioButton
    Friend WithEvents Jvt1 As System.Windows.Forms.RadioButton
    Friend WithEvents Jvt6 As System.Windows.Forms.RadioButton
    Friend WithEvents Jvt5 As System.Windows.Forms.RadioButton
    Friend WithEvents Jvt4 As System.Windows.Forms.RadioButton
    Friend WithEvents Jvt7 As System.Windows.Forms.RadioButton
    Friend WithEvents TabE1Status As System.Windows.Forms.TabPage
    Friend WithEvents grbE1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblE1Q As System.Windows.Forms.Label
    Friend WithEvents lblE1R As System.Windows.Forms.Label
    Friend WithEvents lblE1S As System.Windows.Forms.Label
    Friend WithEvents lblPaddleboard As ValrevexControls.valrevexHeader
    Friend WithEvents StatusQ As System.Windows.Forms.Label
    Friend WithEvents StatusR As System.Windows.Forms.Label
    Friend WithEvents StatusS As System.Windows.Forms.Label
    Friend WithEvents TabSlot As System.Windows.Forms.TabPage
    Friend WithEvents lblSlot1 As System.Windows.Forms.Label
    Friend WithEvents lblXmtByte As ValrevexControls.valrevexHeader
    Friend WithEvents lblSlotX As System.Windows.Forms.Label
    Friend WithEvents lblSlot2 As System.Windows.Forms.Label
    Friend WithEvents lblSlot3 As System.Windows.Forms.Label
    Friend WithEvents lblSlot4 As System.Windows.Forms.Label
    Friend WithEvents lblSLot5 As System.Windows.Forms.Label
    Friend WithEvents lblSlot6 As System.Windows.Forms.Label
    Friend WithEvents lblSLot7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblRcvByte As ValrevexControls.valrevexHeader
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ValrevexCheckBox1 As ValrevexControls.valrevexCheckBox
    Friend WithEvents FarCount3 As ValrevexControls.valrevexLabel
    Friend WithEvents FarBer3 As ValrevexControls.valrevexLabel
    Friend WithEvents FarCount2 As ValrevexControls.valrevexLabel
    Friend WithEvents FarBer2 As ValrevexControls.valrevexLabel
    Friend WithEvents FarCount1 As ValrevexControls.valrevexLabel
    Friend WithEvents FarBer1 As ValrevexControls.valrevexLabel
    Friend WithEvents lblFarBer As ValrevexControls.valrevexHeader
    Friend WithEvents lblVt As ValrevexControls.valrevexHeader
    Friend WithEvents LocCount3 As ValrevexControls.valrevexLabel
    Friend WithEvents LocBer3 As ValrevexControls.valrevexLabel
    Friend WithEvents LocCount2 As ValrevexControls.valrevexLabel
    Friend WithEvents LocBer2 As ValrevexControls.valrevexLabel
    Friend WithEvents LocCount1 As ValrevexControls.valrevexLabel
    Friend WithEvents LocBer1 As ValrevexControls.valrevexLabel
    Friend WithEvents lblLBer As ValrevexControls.valrevexHeader
    Friend WithEvents lblStatusa As ValrevexControls.valrevexHeader
    Friend WithEvents Vt1 As ValrevexControls.valrevexLabel
    Friend WithEvents Vt2 As ValrevexControls.valrevexLabel
    Friend WithEvents Vt3 As ValrevexControls.valrevexLabel
    Friend WithEvents Vt4 As ValrevexControls.valrevexLabel
    Friend WithEvents Vt5 As ValrevexControls.valrevexLabel
    Friend WithEvents Vt6 As ValrevexControls.valrevexLabel
    Friend WithEvents Vt7 As ValrevexControls.valrevexLabel
End Class
