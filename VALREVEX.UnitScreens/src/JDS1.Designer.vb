Partial Class JDS1
   Inherits UnitBaseControl

   'UserControl1 overrides dispose to clean up the component list.
   <System.Diagnostics.DebuggerNonUserCode()> _
   Protected Overrides Sub Dispose(ByVal disposing As Boolean)
       If disposing AndAlso components IsNot Nothing Then
           components.Dispose()
       End If
       MyBase.Dispose(disposing)
   End Sub

   Friend WithEvents UnitTemperature As valrevexLabel
   Friend WithEvents lblUnitTemperature As valrevexHeader
   Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
   Friend WithEvents TabJvtStatus As System.Windows.Forms.TabPage
   Friend WithEvents TabDS1Status As System.Windows.Forms.TabPage
   Friend WithEvents lblPriority As valrevexHeader
   Friend WithEvents lblJvtS As System.Windows.Forms.Label
   Friend WithEvents lblOutput As valrevexHeader
   Friend WithEvents lblStatus As valrevexHeader
   Friend WithEvents lblLocBer As valrevexHeader
   Friend WithEvents lblThreshold As valrevexHeader
   Friend WithEvents PriorityS As valrevexComboBox
   Friend WithEvents OutputS As valrevexLabel
   Friend WithEvents StatusS As valrevexLabel
   Friend WithEvents LocBerS As valrevexLabel
   Friend WithEvents LocCntS As valrevexLabel
   Friend WithEvents ThreshS As valrevexComboBox
   Friend WithEvents grbJvtS As System.Windows.Forms.GroupBox
   Friend WithEvents lblDs1S As System.Windows.Forms.Label
   Friend WithEvents lblLineCode As valrevexHeader
   Friend WithEvents lblLbo As valrevexHeader
   Friend WithEvents lblLbo1 As valrevexHeader
   Friend WithEvents LineCodeS As valrevexComboBox
   Friend WithEvents LboS As valrevexComboBox
   Friend WithEvents VtS As valrevexLabel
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
   Friend WithEvents LboR As valrevexComboBox
   Friend WithEvents LineCodeR As valrevexComboBox
   Friend WithEvents lblDs1R As System.Windows.Forms.Label
   Friend WithEvents LboQ As valrevexComboBox
   Friend WithEvents LineCodeQ As valrevexComboBox
   Friend WithEvents lblDs1Q As System.Windows.Forms.Label
   Friend WithEvents VtR As valrevexLabel
   Friend WithEvents ThreshR As valrevexComboBox
   Friend WithEvents LocCntR As valrevexLabel
   Friend WithEvents LocBerR As valrevexLabel
   Friend WithEvents StatusR As valrevexLabel
   Friend WithEvents OutputR As valrevexLabel
   Friend WithEvents PriorityR As valrevexComboBox
   Friend WithEvents lblJvtR As System.Windows.Forms.Label
   Friend WithEvents VtQ As valrevexLabel
   Friend WithEvents ThreshQ As valrevexComboBox
   Friend WithEvents LocCntQ As valrevexLabel
   Friend WithEvents LocBerQ As valrevexLabel
   Friend WithEvents StatusQ As valrevexLabel
   Friend WithEvents OutputQ As valrevexLabel
   Friend WithEvents PriorityQ As valrevexComboBox
   Friend WithEvents lblJvtQ As System.Windows.Forms.Label
   Friend WithEvents ForceS As valrevexComboBox
   Friend WithEvents lblForce As valrevexHeader
   Friend WithEvents ForceR As valrevexComboBox
   Friend WithEvents ForceQ As valrevexComboBox
   Friend WithEvents lblJvtSlot As valrevexHeader
   Friend WithEvents lblJvtVt As valrevexHeader
   Friend WithEvents lblSoy As valrevexHeader
   Friend WithEvents SoyS As valrevexComboBox
   Friend WithEvents SoyR As valrevexComboBox
   Friend WithEvents SoyQ As valrevexComboBox
   Friend WithEvents lblXTest As valrevexHeader
   Friend WithEvents lblRTest As valrevexHeader
   Friend WithEvents FarCntQ As valrevexLabel
   Friend WithEvents FarBerQ As valrevexLabel
   Friend WithEvents FarCntR As valrevexLabel
   Friend WithEvents FarBerR As valrevexLabel
   Friend WithEvents FarCntS As valrevexLabel
   Friend WithEvents FarBerS As valrevexLabel
   Friend WithEvents lblFarBer As valrevexHeader
   Friend WithEvents lblTemperature As valrevexHeader
   Friend WithEvents Temperature As valrevexLabel
   Friend WithEvents XmtS As valrevexComboBox
   Friend WithEvents XmtR As valrevexComboBox
   Friend WithEvents XmtQ As valrevexComboBox
   Friend WithEvents RcvQ As valrevexLabel
   Friend WithEvents RcvR As valrevexLabel
   Friend WithEvents RcvS As valrevexLabel
   Friend WithEvents grbLocation As System.Windows.Forms.GroupBox
   Friend WithEvents lblSlot As valrevexHeader
   Friend WithEvents lblShelf As valrevexHeader
   Friend WithEvents lblRack As valrevexHeader
   Friend WithEvents Slot As valrevexSpinBoxInt

End Class
