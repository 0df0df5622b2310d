Partial Class OC12
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tabUnit As System.Windows.Forms.TabPage
    Friend WithEvents grbSync As System.Windows.Forms.GroupBox
    Friend WithEvents grbSonet As System.Windows.Forms.GroupBox
    Friend WithEvents grbOptics As System.Windows.Forms.GroupBox
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents grbTrace As System.Windows.Forms.GroupBox
    Friend WithEvents grbSSM As System.Windows.Forms.GroupBox
    Friend WithEvents TraceRcv As ValrevexControls.valrevexTextBox
    Friend WithEvents SsmInternal As ValrevexControls.valrevexComboBox
    Friend WithEvents Clk2kAdvance As ValrevexControls.valrevexComboBox
    Friend WithEvents SyncType As ValrevexControls.valrevexComboBox
    Friend WithEvents SyncPriority As ValrevexControls.valrevexComboBox
    Friend WithEvents lblSignalStatus As ValrevexControls.valrevexHeader
    Friend WithEvents SignalStatus As ValrevexControls.valrevexLabel
    Friend WithEvents OpticRcvLevel As ValrevexControls.valrevexLabel
    Friend WithEvents lblOpticRcvLevel As ValrevexControls.valrevexHeader
    Friend WithEvents LaserCurrent As ValrevexControls.valrevexLabel
    Friend WithEvents FotTemperature As ValrevexControls.valrevexLabel
    Friend WithEvents lblFotTemperature As ValrevexControls.valrevexHeader
    Friend WithEvents lblLaserCurrent As ValrevexControls.valrevexHeader
    Friend WithEvents lblFotId As ValrevexControls.valrevexHeader
    Friend WithEvents FotId As ValrevexControls.valrevexLabel
    Friend WithEvents UnitStatus As ValrevexControls.valrevexLabel
    Friend WithEvents lblClk2kAdvance As ValrevexControls.valrevexHeader
    Friend WithEvents UnitTemperature As ValrevexControls.valrevexLabel
    Friend WithEvents lblUnitTemperature As ValrevexControls.valrevexHeader
    Friend WithEvents lblUnitStatus As ValrevexControls.valrevexHeader
    Friend WithEvents lblOpticLevelFail As ValrevexControls.valrevexHeader
    Friend WithEvents lblOpticLevelAlm As ValrevexControls.valrevexHeader
    Friend WithEvents lblSyncType As ValrevexControls.valrevexHeader
    Friend WithEvents lblSyncPriority As ValrevexControls.valrevexHeader
    Friend WithEvents lblSsmReceive As ValrevexControls.valrevexHeader
    Friend WithEvents SsmTransmit As ValrevexControls.valrevexLabel
    Friend WithEvents lblSsmTransmit As ValrevexControls.valrevexHeader
    Friend WithEvents SsmReceive As ValrevexControls.valrevexLabel
    Friend WithEvents lblSsmInternal As ValrevexControls.valrevexHeader
    Friend WithEvents TraceXmt As ValrevexControls.valrevexLabel
    Friend WithEvents lblTraceRcv As ValrevexControls.valrevexHeader
    Friend WithEvents lblTraceXmt As ValrevexControls.valrevexHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents B1History As System.Windows.Forms.ListView
    Friend WithEvents grpB1Hist As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexComboBox23 As ValrevexControls.valrevexComboBox
    Friend WithEvents ValrevexHeader3 As ValrevexControls.valrevexHeader
    Friend WithEvents grpSTS As System.Windows.Forms.GroupBox
    Friend WithEvents lblLoopbackPath As ValrevexControls.valrevexHeader
    Friend WithEvents lblB1BerThreshold As ValrevexControls.valrevexHeader
    Friend WithEvents B1BerThreshold As ValrevexControls.valrevexComboBox
    Friend WithEvents lblPmDataClear As ValrevexControls.valrevexHeader
    Friend WithEvents PmDataClear As ValrevexControls.valrevexComboBox
    Friend WithEvents CvPt As ValrevexControls.valrevexLabel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CvLfe As ValrevexControls.valrevexLabel
    Friend WithEvents BerLfe As ValrevexControls.valrevexLabel
    Friend WithEvents SesL As ValrevexControls.valrevexLabel
    Friend WithEvents EsL As ValrevexControls.valrevexLabel
    Friend WithEvents SesS As ValrevexControls.valrevexLabel
    Friend WithEvents EsS As ValrevexControls.valrevexLabel
    Friend WithEvents CvL As ValrevexControls.valrevexLabel
    Friend WithEvents CvS As ValrevexControls.valrevexLabel
    Friend WithEvents BerL As ValrevexControls.valrevexLabel
    Friend WithEvents BerS As ValrevexControls.valrevexLabel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents tabError As System.Windows.Forms.TabPage
    Friend WithEvents TabHistory As System.Windows.Forms.TabPage
    Friend WithEvents TabVT As System.Windows.Forms.TabPage
    Friend WithEvents ValrevexHeader1 As ValrevexControls.valrevexHeader
    Friend WithEvents B3BerThreshold As ValrevexControls.valrevexComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents grpPathErrors As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexHistOc121 As ValrevexHistOc12
    Friend WithEvents B1CellPeriod As ValrevexControls.valrevexComboBox
    Friend WithEvents lblB1CellPeriod As ValrevexControls.valrevexHeader
    Friend WithEvents TabTsi As System.Windows.Forms.TabPage
    Friend WithEvents tabSTS1 As System.Windows.Forms.TabPage
    Friend WithEvents valrevexTsi As ValrevexControls.valrevexTsiOC12
    Friend WithEvents NmsMode As ValrevexControls.valrevexComboBox
End Class
