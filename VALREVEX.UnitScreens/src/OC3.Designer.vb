Imports Fenratec.ValrevexControls
Partial Class OC3
    Inherits UnitBaseControl

    'Control reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tabUnit As System.Windows.Forms.TabPage
    Friend WithEvents grbSonet As System.Windows.Forms.GroupBox
    Friend WithEvents grbOptics As System.Windows.Forms.GroupBox
    Friend WithEvents TabVT As System.Windows.Forms.TabPage
    Friend WithEvents TabHistory As System.Windows.Forms.TabPage
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents OpticLevelFail As valrevexSpinBoxText
    Friend WithEvents lblLaserCurrent As valrevexHeader
    Friend WithEvents lblFotTemperature As valrevexHeader
    Friend WithEvents FotTemperature As valrevexLabel
    Friend WithEvents LaserCurrent As valrevexLabel
    Friend WithEvents lblOpticRcvLevel As valrevexHeader
    Friend WithEvents OpticRcvLevel As valrevexLabel
    Friend WithEvents lblOpticLevelFail As valrevexHeader
    Friend WithEvents OpticLevelAlm As valrevexSpinBoxText
    Friend WithEvents lblOpticLevelAlm As valrevexHeader
    Friend WithEvents FotId As valrevexLabel
    Friend WithEvents lblFotId As valrevexHeader
    Friend WithEvents UnitStatus As valrevexLabel
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents lblUnitStatus As valrevexHeader
    Friend WithEvents SyncType As valrevexComboBox
    Friend WithEvents lblSyncType As valrevexHeader
    Friend WithEvents lblLoopbackMode As valrevexHeader
    Friend WithEvents ForceAis As valrevexComboBox
    Friend WithEvents lblForceAis As valrevexHeader
    Friend WithEvents SyncMode As valrevexLabel
    Friend WithEvents lblSyncMode As valrevexHeader
    Friend WithEvents Z1state As valrevexLabel
    Friend WithEvents tabTsi As System.Windows.Forms.TabPage
    Friend WithEvents grpPortX As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexJIFport As valrevexJIFport
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexHeader3 As valrevexHeader
    Friend WithEvents ValrevexComboBox1 As valrevexComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ValrevexLabel14 As valrevexLabel
    Friend WithEvents ValrevexLabel15 As valrevexLabel
    Friend WithEvents ValrevexLabel17 As valrevexLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ValrevexLabel22 As valrevexLabel
    Friend WithEvents ValrevexLabel24 As valrevexLabel
    Friend WithEvents ValrevexLabel25 As valrevexLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ValrevexLabel31 As valrevexLabel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ValrevexCheckBox1 As valrevexCheckBox
    Friend WithEvents ValrevexLabel32 As valrevexLabel
    Friend WithEvents ValrevexLabel33 As valrevexLabel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ValrevexLabel39 As valrevexLabel
    Friend WithEvents ValrevexLabel40 As valrevexLabel
    Friend WithEvents ValrevexLabel43 As valrevexLabel
    Friend WithEvents ValrevexLabel45 As valrevexLabel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ValrevexHeader4 As valrevexHeader
    Friend WithEvents ValrevexComboBox2 As valrevexComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents tabJifPorts As System.Windows.Forms.TabPage
    Friend WithEvents grpB2Hist As System.Windows.Forms.GroupBox
    Friend WithEvents B1CellPeriod As valrevexComboBox
    Friend WithEvents lblB1CellPeriod As valrevexHeader
    Friend WithEvents ValrevexCheckBox2 As valrevexCheckBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents valrevexModeZ As valrevexComboBox
    Friend WithEvents valrevexModeY As valrevexComboBox
    Friend WithEvents ValrevexLabel97 As valrevexLabel
    Friend WithEvents ValrevexLabel98 As valrevexLabel
    Friend WithEvents lblPllVoltage As valrevexHeader
    Friend WithEvents PllVoltage As valrevexLabel
    Friend WithEvents valrevexTsiOc3 As valrevexTsiOC3
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblZ1state As valrevexHeader
    Friend WithEvents Label20 As Label
    Friend WithEvents B2Count As valrevexLabel
    Friend WithEvents LineStatus As valrevexLabel
    Friend WithEvents B2Ber As valrevexLabel
    Friend WithEvents Sts3Status As valrevexLabel
    Friend WithEvents Sts2Status As valrevexLabel
    Friend WithEvents Sts1Status As valrevexLabel
    Friend WithEvents B3Sts3FebeCount As valrevexLabel
    Friend WithEvents B3Sts3FebeBer As valrevexLabel
End Class
