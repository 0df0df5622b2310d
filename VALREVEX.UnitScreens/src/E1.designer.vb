Partial Class E1
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents UnitTemperature As valrevexControls.valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexControls.valrevexHeader
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabJvtStatus As System.Windows.Forms.TabPage
    Friend WithEvents TabDS1Status As System.Windows.Forms.TabPage
    Friend WithEvents lblPriority As valrevexControls.valrevexHeader
    Friend WithEvents lblOutput As valrevexControls.valrevexHeader
    Friend WithEvents lblStatus As valrevexControls.valrevexHeader
    Friend WithEvents lblLocBer As valrevexControls.valrevexHeader
    Friend WithEvents lblThreshold As valrevexControls.valrevexHeader
    Friend WithEvents PriorityS As valrevexControls.valrevexComboBox
    Friend WithEvents OutputS As valrevexControls.valrevexLabel
    Friend WithEvents ThreshS As valrevexControls.valrevexComboBox
    Friend WithEvents grbJvtS As System.Windows.Forms.GroupBox
    Friend WithEvents lblDs1S As System.Windows.Forms.Label
    Friend WithEvents lblLineCode As valrevexControls.valrevexHeader
    Friend WithEvents LineCodeS As valrevexControls.valrevexComboBox
    Friend WithEvents TabJvtData As System.Windows.Forms.TabPage
    Friend WithEvents grbJvtSel As System.Windows.Forms.GroupBox
    Friend WithEvents JvtS As System.Windows.Forms.RadioButton
    Friend WithEvents JvtR As System.Windows.Forms.RadioButton
    Friend WithEvents JvtQ As System.Windows.Forms.RadioButton
    Friend WithEvents grbJvtData As System.Windows.Forms.GroupBox
    Friend WithEvents pnlLegend As System.Windows.Forms.Panel
    Friend WithEvents lblV5 As System.Windows.Forms.Label
    Friend WithEvents lblV2 As System.Windows.Forms.Label
    Friend WithEvents lblV1 As System.Windows.Forms.Label
    Friend WithEvents JvtP As System.Windows.Forms.RadioButton
    Friend WithEvents LineCodeR As valrevexControls.valrevexComboBox
    Friend WithEvents lblDs1R As System.Windows.Forms.Label
    Friend WithEvents LineCodeQ As valrevexControls.valrevexComboBox
    Friend WithEvents lblDs1Q As System.Windows.Forms.Label
    Friend WithEvents LineCodeP As valrevexControls.valrevexComboBox
    Friend WithEvents lblDS1P As System.Windows.Forms.Label
    Friend WithEvents lblJvtSlot As valrevexControls.valrevexHeader
    Friend WithEvents lblForce As valrevexControls.valrevexHeader
    Friend WithEvents ThreshR As valrevexControls.valrevexComboBox
    Friend WithEvents OutputR As valrevexControls.valrevexLabel
    Friend WithEvents PriorityR As valrevexControls.valrevexComboBox
    Friend WithEvents ThreshQ As valrevexControls.valrevexComboBox
    Friend WithEvents OutputQ As valrevexControls.valrevexLabel
    Friend WithEvents PriorityQ As valrevexControls.valrevexComboBox
    Friend WithEvents ThreshP As valrevexControls.valrevexComboBox
    Friend WithEvents OutputP As valrevexControls.valrevexLabel
    Friend WithEvents PriorityP As valrevexControls.valrevexComboBox
    Friend WithEvents lblJvtS As System.Windows.Forms.Label
    Friend WithEvents lblJvtR As System.Windows.Forms.Label
    Friend WithEvents lblJvtQ As System.Windows.Forms.Label
    Friend WithEvents lblJvtP As System.Windows.Forms.Label
    Friend WithEvents ForceS As valrevexControls.valrevexComboBox
    Friend WithEvents ForceR As valrevexControls.valrevexComboBox
    Friend WithEvents ForceQ As valrevexControls.valrevexComboBox
    Friend WithEvents ForceP As valrevexControls.valrevexComboBox
    Friend WithEvents lblVt As valrevexControls.valrevexHeader
    Friend WithEvents lblSoy As valrevexControls.valrevexHeader
    Friend WithEvents SoyS As valrevexControls.valrevexComboBox
    Friend WithEvents SoyR As valrevexControls.valrevexComboBox
    Friend WithEvents SoyQ As valrevexControls.valrevexComboBox
    Friend WithEvents SoyP As valrevexControls.valrevexComboBox
    Friend WithEvents lblXTest As valrevexControls.valrevexHeader
    Friend WithEvents lblRTest As valrevexControls.valrevexHeader
    Friend WithEvents lblFarBer As valrevexControls.valrevexHeader
    Friend WithEvents StatusS As valrevexControls.valrevexLabel
    Friend WithEvents StatusR As valrevexControls.valrevexLabel
    Friend WithEvents StatusQ As valrevexControls.valrevexLabel
    Friend WithEvents StatusP As valrevexControls.valrevexLabel
    Friend WithEvents VtS As valrevexControls.valrevexLabel
    Friend WithEvents VtR As valrevexControls.valrevexLabel
    Friend WithEvents VtQ As valrevexControls.valrevexLabel
    Friend WithEvents VtP As valrevexControls.valrevexLabel
    Friend WithEvents LocBerS As valrevexControls.valrevexLabel
    Friend WithEvents LocBerR As valrevexControls.valrevexLabel
    Friend WithEvents LocBerQ As valrevexControls.valrevexLabel
    Friend WithEvents LocBerP As valrevexControls.valrevexLabel
    Friend WithEvents FarBerS As valrevexControls.valrevexLabel
    Friend WithEvents FarBerR As valrevexControls.valrevexLabel
    Friend WithEvents FarBerQ As valrevexControls.valrevexLabel
    Friend WithEvents FarBerP As valrevexControls.valrevexLabel
    Friend WithEvents PdlBrd As valrevexControls.valrevexLabel
    Friend WithEvents lblPdlBrdl As valrevexControls.valrevexHeader
    Friend WithEvents lblTemperature As valrevexControls.valrevexHeader
    Friend WithEvents Temperature As valrevexControls.valrevexLabel
    Friend WithEvents LocCntS As valrevexControls.valrevexLabel
    Friend WithEvents LocCntR As valrevexControls.valrevexLabel
    Friend WithEvents LocCntQ As valrevexControls.valrevexLabel
    Friend WithEvents LocCntP As valrevexControls.valrevexLabel
    Friend WithEvents FarCntS As valrevexControls.valrevexLabel
    Friend WithEvents FarCntR As valrevexControls.valrevexLabel
    Friend WithEvents FarCntQ As valrevexControls.valrevexLabel
    Friend WithEvents FarCntP As valrevexControls.valrevexLabel
End Class
