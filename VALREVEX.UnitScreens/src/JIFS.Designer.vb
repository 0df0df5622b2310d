Partial Class JIFS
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

    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabJvtStatus As System.Windows.Forms.TabPage
    Friend WithEvents TabChannels As System.Windows.Forms.TabPage
    Friend WithEvents TabJvtData As System.Windows.Forms.TabPage
    Friend WithEvents grbJvtSel As System.Windows.Forms.GroupBox
    Friend WithEvents JvtP As System.Windows.Forms.RadioButton
    Friend WithEvents JvtQ As System.Windows.Forms.RadioButton
    Friend WithEvents JvtR As System.Windows.Forms.RadioButton
    Friend WithEvents JvtS As System.Windows.Forms.RadioButton
    Friend WithEvents pnlLegend As System.Windows.Forms.Panel
    Friend WithEvents lblCh1 As System.Windows.Forms.Label
    Friend WithEvents lblPsfr As System.Windows.Forms.Label
    Friend WithEvents lblV5 As System.Windows.Forms.Label
    Friend WithEvents lblV2 As System.Windows.Forms.Label
    Friend WithEvents lblV1 As System.Windows.Forms.Label
    Friend WithEvents grbJvtSel1 As System.Windows.Forms.GroupBox
    Friend WithEvents JvtP1 As System.Windows.Forms.RadioButton
    Friend WithEvents JvtQ1 As System.Windows.Forms.RadioButton
    Friend WithEvents JvtR1 As System.Windows.Forms.RadioButton
    Friend WithEvents JvtS1 As System.Windows.Forms.RadioButton
    Friend WithEvents grbJvtData As System.Windows.Forms.GroupBox
    Friend WithEvents grbUnit As System.Windows.Forms.GroupBox
    Friend WithEvents lblTemperature As valrevexHeader
    Friend WithEvents Temperature As valrevexLabel
    Friend WithEvents grbMain As System.Windows.Forms.GroupBox
    Friend WithEvents ModeS As valrevexComboBox
    Friend WithEvents LocBerS As valrevexLabel
    Friend WithEvents ThreshS As valrevexComboBox
    Friend WithEvents ModeP As valrevexComboBox
    Friend WithEvents PriorityP As valrevexComboBox
    Friend WithEvents SoyP As valrevexComboBox
    Friend WithEvents ForceP As valrevexComboBox
    Friend WithEvents ModeQ As valrevexComboBox
    Friend WithEvents PriorityQ As valrevexComboBox
    Friend WithEvents SoyQ As valrevexComboBox
    Friend WithEvents ForceQ As valrevexComboBox
    Friend WithEvents ModeR As valrevexComboBox
    Friend WithEvents PriorityR As valrevexComboBox
    Friend WithEvents SoyR As valrevexComboBox
    Friend WithEvents ForceR As valrevexComboBox
    Friend WithEvents PriorityS As valrevexComboBox
    Friend WithEvents SoyS As valrevexComboBox
    Friend WithEvents ForceS As valrevexComboBox
    Friend WithEvents XmtS As valrevexComboBox
    Friend WithEvents FarBerP As valrevexLabel
    Friend WithEvents FarBerQ As valrevexLabel
    Friend WithEvents FarBerR As valrevexLabel
    Friend WithEvents FarCntP As valrevexLabel
    Friend WithEvents FarCntQ As valrevexLabel
    Friend WithEvents FarCntR As valrevexLabel
    Friend WithEvents lblRTest As valrevexHeader
    Friend WithEvents lblJvtSlot As valrevexHeader
    Friend WithEvents VtP As valrevexLabel
    Friend WithEvents VtQ As valrevexLabel
    Friend WithEvents VtR As valrevexLabel
    Friend WithEvents VtS As valrevexLabel
End Class
