Imports System.Windows.Forms
Imports VALREVEX


Partial Class JSync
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
    Friend WithEvents TabMain As System.Windows.Forms.TabPage
    Friend WithEvents TabSyncOutputs As System.Windows.Forms.TabPage
    Friend WithEvents grbLocation As System.Windows.Forms.GroupBox
    Friend WithEvents Shelf As valrevexSpinBoxInt
    Friend WithEvents Slot As valrevexSpinBoxInt
    Friend WithEvents Rack As valrevexSpinBoxInt
    Friend WithEvents lblSlot As valrevexHeader
    Friend WithEvents lblShelf As valrevexHeader
    Friend WithEvents lblRack As valrevexHeader
    Friend WithEvents FrameFormatPortB As valrevexComboBox
    Friend WithEvents LineCodePortB As valrevexComboBox
    Friend WithEvents FrameFormatPortA As valrevexComboBox
    Friend WithEvents LineCodePortA As valrevexComboBox
    Friend WithEvents lblLineCodePort As valrevexHeader
    Friend WithEvents lblFrameFormatPort As valrevexHeader
    Friend WithEvents ClearCounters As valrevexCheckBox
    Friend WithEvents StatusPortA As valrevexLabel
    Friend WithEvents StatusPortB As valrevexLabel
    Friend WithEvents CViolationsPortB As valrevexLabel
    Friend WithEvents CViolationsPortA As valrevexLabel
    Friend WithEvents BPViolationsPortB As valrevexLabel
    Friend WithEvents BPViolationsPortA As valrevexLabel
    Friend WithEvents lblBPViolationsPort As valrevexHeader
    Friend WithEvents lblCViolationsPort As valrevexHeader
    Friend WithEvents lblStatusPort As valrevexHeader
    Friend WithEvents T4PayloadPortA As valrevexComboBox
    Friend WithEvents T4PayloadPortB As valrevexComboBox
    Friend WithEvents T4TypePortA As valrevexComboBox
    Friend WithEvents T4TypePortB As valrevexComboBox
    Friend WithEvents lblT4TypePortB As valrevexHeader
    Friend WithEvents lblT4TypePortA As valrevexHeader
    Friend WithEvents TieSSM As valrevexLabel
    Friend WithEvents TieForceSSM As valrevexComboBox
    Friend WithEvents lblTieForceSSM As valrevexHeader
    Friend WithEvents lblTieSSM As valrevexHeader
    Friend WithEvents PriorityB As valrevexComboBox
    Friend WithEvents PriorityA As valrevexComboBox
    Friend WithEvents TypeLineRight As valrevexComboBox
    Friend WithEvents TypeLineLeft As valrevexComboBox
    Friend WithEvents TypeB As valrevexComboBox
    Friend WithEvents TypeA As valrevexComboBox
    Friend WithEvents StatusA As valrevexLabel
    Friend WithEvents StatusB As valrevexLabel
    Friend WithEvents StatusLineR As valrevexLabel
    Friend WithEvents StatusLineL As valrevexLabel
    Friend WithEvents lblForceSSM As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents lblSSM As System.Windows.Forms.Label
    Friend WithEvents lblPriority As System.Windows.Forms.Label
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents lblInput As System.Windows.Forms.Label
    Friend WithEvents lblTypeA As valrevexHeader
    Friend WithEvents lblTypeB As valrevexHeader
    Friend WithEvents SSMLineR As valrevexLabel
    Friend WithEvents SSMLineL As valrevexLabel
    Friend WithEvents lblTypeLineRight As valrevexHeader
    Friend WithEvents lblTypeLineLeft As valrevexHeader
    Friend WithEvents NonRevertEnabled As valrevexCheckBox
    Friend WithEvents ShelfForceSource As valrevexComboBox
    Friend WithEvents SSMtoR As valrevexLabel
    Friend WithEvents lblSSMtoR As valrevexHeader
    Friend WithEvents SSMtoL As valrevexLabel
    Friend WithEvents lblSSMtoL As valrevexHeader
    Friend WithEvents ShelfFreqOffset As valrevexLabel
    Friend WithEvents ShelfClockSource As valrevexLabel
    Friend WithEvents lblShelfClockSource As valrevexHeader
    Friend WithEvents lblShelfFreqOffset As valrevexHeader
    Friend WithEvents lblShelfForceSource As valrevexHeader
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents Paddleboard As valrevexLabel
    Friend WithEvents UnitStatus As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents lblPaddleboard As valrevexHeader
    Friend WithEvents lblUnitStatus As valrevexHeader
    Friend WithEvents OperationMode As valrevexComboBox
    Friend WithEvents lblOperationMode As valrevexHeader
    Friend WithEvents grbOutputClockSupply As System.Windows.Forms.GroupBox
    Friend WithEvents T4Source As valrevexComboBox
    Friend WithEvents lblT4Source As valrevexHeader
    Friend WithEvents T4TypePortBhidden As valrevexLabel
    Friend WithEvents T4TypePortAhidden As valrevexLabel
    Friend WithEvents lblShelfClockStatus As valrevexHeader
    Friend WithEvents lblSSMEnabled As valrevexHeader
    Friend WithEvents CoutEnabled As valrevexComboBox
    Friend WithEvents ForceBocB As valrevexComboBox

End Class
