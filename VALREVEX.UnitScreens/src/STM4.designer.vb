Partial Class STM4
    Inherits UnitBaseControl

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
            If Not cmNms Is Nothing Then
                cmNms.Dispose()
                cmNms = Nothing
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tabUnit As System.Windows.Forms.TabPage
    Friend WithEvents grbSync As System.Windows.Forms.GroupBox
    Friend WithEvents grbSonet As System.Windows.Forms.GroupBox
    Friend WithEvents grbOptics As System.Windows.Forms.GroupBox
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents grbTrace As System.Windows.Forms.GroupBox
    Friend WithEvents grbSSM As System.Windows.Forms.GroupBox
    Friend WithEvents TraceRcv As valrevexTextBox
    Friend WithEvents Clk2kAdvance As valrevexComboBox
    Friend WithEvents SyncType As valrevexComboBox
    Friend WithEvents SyncPriority As valrevexComboBox
    Friend WithEvents lblSignalStatus As valrevexHeader
    Friend WithEvents SignalStatus As valrevexLabel
    Friend WithEvents OpticRcvLevel As valrevexLabel
    Friend WithEvents lblOpticRcvLevel As valrevexHeader
    Friend WithEvents LaserCurrent As valrevexLabel
    Friend WithEvents lblLaserCurrent As valrevexHeader
    Friend WithEvents lblFotId As valrevexHeader
    Friend WithEvents UnitStatus As valrevexLabel
    Friend WithEvents lblClk2kAdvance As valrevexHeader
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents lblUnitStatus As valrevexHeader
    Friend WithEvents lblOpticLevelFail As valrevexHeader
    Friend WithEvents lblOpticLevelAlm As valrevexHeader
    Friend WithEvents lblSyncType As valrevexHeader
    Friend WithEvents lblSyncPriority As valrevexHeader
    Friend WithEvents lblSsmReceive As valrevexHeader
    Friend WithEvents SsmTransmit As valrevexLabel
    Friend WithEvents lblSsmTransmit As valrevexHeader
    Friend WithEvents SsmReceive As valrevexLabel
    Friend WithEvents TraceXmt As valrevexLabel
    Friend WithEvents lblTraceRcv As valrevexHeader
    Friend WithEvents lblTraceXmt As valrevexHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents B1History As System.Windows.Forms.ListView
    Friend WithEvents grpB1Hist As System.Windows.Forms.GroupBox
    Friend WithEvents grpSTS As System.Windows.Forms.GroupBox
    Friend WithEvents lblLoopbackPath As valrevexHeader
    Friend WithEvents lblB1BerThreshold As valrevexHeader
    Friend WithEvents B1BerThreshold As valrevexComboBox
    Friend WithEvents lblPmDataClear As valrevexHeader
    Friend WithEvents PmDataClear As valrevexComboBox
    Friend WithEvents SesL As valrevexLabel
    Friend WithEvents EsL As valrevexLabel
    Friend WithEvents SesS As valrevexLabel
    Friend WithEvents EsS As valrevexLabel
    Friend WithEvents CvL As valrevexLabel
    Friend WithEvents CvS As valrevexLabel
    Friend WithEvents BerL As valrevexLabel
    Friend WithEvents BerS As valrevexLabel
    Friend WithEvents tabError As System.Windows.Forms.TabPage
    Friend WithEvents TabHistory As System.Windows.Forms.TabPage
    Friend WithEvents TabVT As System.Windows.Forms.TabPage
    Friend WithEvents B3BerThreshold As valrevexComboBox
    Friend WithEvents grpPathErrors As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexHistOc121 As valrevexHistOc12
    Friend WithEvents B1CellPeriod As valrevexComboBox
    Friend WithEvents lblB1CellPeriod As valrevexHeader
    Friend WithEvents tabSTS1 As System.Windows.Forms.TabPage
    Friend WithEvents TabJifport As System.Windows.Forms.TabPage
    Friend WithEvents grpJIFport As System.Windows.Forms.GroupBox
    Friend WithEvents grpVTinfo As System.Windows.Forms.GroupBox
    Friend WithEvents LoopbackMode As valrevexComboBox
    Friend WithEvents lblLoopbackMode As valrevexHeader
    Friend WithEvents ForceAis As valrevexComboBox
    Friend WithEvents lblTimingSource As valrevexHeader
    Friend WithEvents TimingSource As valrevexLabel
    Friend WithEvents PwmVoltage As valrevexLabel
    Friend WithEvents lblPwmVoltage As valrevexHeader
    Friend WithEvents PllVoltage As valrevexLabel
    Friend WithEvents lblPllVoltage As valrevexHeader
    Friend WithEvents Clk2kExtStatus As valrevexLabel
    Friend WithEvents lblClk2kExtStatus As valrevexHeader
    Friend WithEvents TraceFormat As valrevexComboBox
    Friend WithEvents lblTraceFormat As valrevexHeader
End Class
