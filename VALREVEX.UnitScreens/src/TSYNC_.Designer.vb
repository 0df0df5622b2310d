<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TSYNC_
    Inherits UnitBaseControl

    'UnitBaseControl overrides dispose to clean up the component list.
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
    Friend WithEvents grbStatusServiceUnit As System.Windows.Forms.GroupBox
    Friend WithEvents grbStatusNode As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grbStatusNMS As System.Windows.Forms.GroupBox
    Friend WithEvents TabSyncOutputs As System.Windows.Forms.TabPage
    Friend WithEvents TabE1Interface As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents grbLocation As System.Windows.Forms.GroupBox
    Friend WithEvents Shelf As ValrevexControls.valrevexSpinBoxInt
    Friend WithEvents Slot As ValrevexControls.valrevexSpinBoxInt
    Friend WithEvents Rack As ValrevexControls.valrevexSpinBoxInt
    Friend WithEvents lblSlot As ValrevexControls.valrevexHeader
    Friend WithEvents lblShelf As ValrevexControls.valrevexHeader
    Friend WithEvents lblRack As ValrevexControls.valrevexHeader
    Friend WithEvents grbSetupNode As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents FrameFormatPortB As ValrevexControls.valrevexComboBox
    Friend WithEvents LineCodePortB As ValrevexControls.valrevexComboBox
    Friend WithEvents FrameFormatPortA As ValrevexControls.valrevexComboBox
    Friend WithEvents LineCodePortA As ValrevexControls.valrevexComboBox
    Friend WithEvents lblLineCodePort As ValrevexControls.valrevexHeader
    Friend WithEvents lblFrameFormatPort As ValrevexControls.valrevexHeader
    Friend WithEvents SaBitPortB As ValrevexControls.valrevexComboBox
    Friend WithEvents SaBitPortA As ValrevexControls.valrevexComboBox
    Friend WithEvents SSMinPortB As ValrevexControls.valrevexLabel
    Friend WithEvents SSMinPortA As ValrevexControls.valrevexLabel
    Friend WithEvents lblSaBitPort As ValrevexControls.valrevexHeader
    Friend WithEvents lblSSMinPort As ValrevexControls.valrevexHeader
    Friend WithEvents ClearCounters As ValrevexControls.valrevexCheckBox
    Friend WithEvents StatusPortA As ValrevexControls.valrevexLabel
    Friend WithEvents StatusPortB As ValrevexControls.valrevexLabel
    Friend WithEvents CViolationsPortB As ValrevexControls.valrevexLabel
    Friend WithEvents CViolationsPortA As ValrevexControls.valrevexLabel
    Friend WithEvents FASErrorsPortB As ValrevexControls.valrevexLabel
    Friend WithEvents BPViolationsPortB As ValrevexControls.valrevexLabel
    Friend WithEvents FASErrorsPortA As ValrevexControls.valrevexLabel
    Friend WithEvents BPViolationsPortA As ValrevexControls.valrevexLabel
    Friend WithEvents lblFASErrorsPort As ValrevexControls.valrevexHeader
    Friend WithEvents lblBPViolationsPort As ValrevexControls.valrevexHeader
    Friend WithEvents lblCViolationsPort As ValrevexControls.valrevexHeader
    Friend WithEvents lblStatusPort As ValrevexControls.valrevexHeader
    Friend WithEvents T4SSMPortB As ValrevexControls.valrevexLabel
    Friend WithEvents T4SSMPortA As ValrevexControls.valrevexLabel
    Friend WithEvents T4ForceSSMPortA As ValrevexControls.valrevexComboBox
    Friend WithEvents T4ForceSSMPortB As ValrevexControls.valrevexComboBox
    Friend WithEvents T4PayloadPortA As ValrevexControls.valrevexComboBox
    Friend WithEvents T4PayloadPortB As ValrevexControls.valrevexComboBox
    Friend WithEvents T4TypePortA As ValrevexControls.valrevexComboBox
    Friend WithEvents T4TypePortB As ValrevexControls.valrevexComboBox
    Friend WithEvents lblT4TypePortB As ValrevexControls.valrevexHeader
    Friend WithEvents lblT4TypePortA As ValrevexControls.valrevexHeader
    Friend WithEvents TieSSM As ValrevexControls.valrevexLabel
    Friend WithEvents TieForceSSM As ValrevexControls.valrevexComboBox
    Friend WithEvents lblTieForceSSM As ValrevexControls.valrevexHeader
    Friend WithEvents lblTieSSM As ValrevexControls.valrevexHeader
    Friend WithEvents ForceSSMB As ValrevexControls.valrevexComboBox
    Friend WithEvents ForceSSMA As ValrevexControls.valrevexComboBox
    Friend WithEvents PriorityB As ValrevexControls.valrevexComboBox
    Friend WithEvents PriorityA As ValrevexControls.valrevexComboBox
    Friend WithEvents TypeLineRight As ValrevexControls.valrevexComboBox
    Friend WithEvents TypeLineLeft As ValrevexControls.valrevexComboBox
    Friend WithEvents TypeB As ValrevexControls.valrevexComboBox
    Friend WithEvents TypeA As ValrevexControls.valrevexComboBox
    Friend WithEvents StatusA As ValrevexControls.valrevexLabel
    Friend WithEvents StatusB As ValrevexControls.valrevexLabel
    Friend WithEvents StatusLineR As ValrevexControls.valrevexLabel
    Friend WithEvents StatusLineL As ValrevexControls.valrevexLabel
    Friend WithEvents lblForceSSM As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents lblSSM As System.Windows.Forms.Label
    Friend WithEvents lblPriority As System.Windows.Forms.Label
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents lblInput As System.Windows.Forms.Label
    Friend WithEvents SSMA As ValrevexControls.valrevexLabel
    Friend WithEvents lblTypeA As ValrevexControls.valrevexHeader
    Friend WithEvents SSMB As ValrevexControls.valrevexLabel
    Friend WithEvents lblTypeB As ValrevexControls.valrevexHeader
    Friend WithEvents SSMLineR As ValrevexControls.valrevexLabel
    Friend WithEvents SSMLineL As ValrevexControls.valrevexLabel
    Friend WithEvents lblTypeLineRight As ValrevexControls.valrevexHeader
    Friend WithEvents lblTypeLineLeft As ValrevexControls.valrevexHeader
    Friend WithEvents NonRevertEnabled As ValrevexControls.valrevexCheckBox
    Friend WithEvents ShelfForceSource As ValrevexControls.valrevexComboBox
    Friend WithEvents SSMtoR As ValrevexControls.valrevexLabel
End Class
