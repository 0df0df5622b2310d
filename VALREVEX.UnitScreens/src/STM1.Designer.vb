Partial Class STM1
    Inherits UnitBaseControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tabUnit As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexComboBox1 As valrevexComboBox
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
    Friend WithEvents ValrevexComboBox2 As valrevexComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents grbSonet As System.Windows.Forms.GroupBox
    Friend WithEvents lblPllVoltage As valrevexHeader
    Friend WithEvents PllVoltage As valrevexLabel
    Friend WithEvents ForceAis As valrevexComboBox
    Friend WithEvents lblForceAis As valrevexHeader
    Friend WithEvents LoopbackMode As valrevexComboBox
    Friend WithEvents lblLoopbackMode As valrevexHeader
    Friend WithEvents SyncType As valrevexComboBox
    Friend WithEvents lblSyncType As valrevexHeader
    Friend WithEvents UnitStatus As valrevexLabel
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents lblUnitStatus As valrevexHeader
    Friend WithEvents grbOptics As System.Windows.Forms.GroupBox
    Friend WithEvents FotId As valrevexLabel
    Friend WithEvents lblFotId As valrevexHeader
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
    Friend WithEvents tabTsi As System.Windows.Forms.TabPage
    Friend WithEvents valrevexModeY As valrevexComboBox
    Friend WithEvents ValrevexLabel98 As valrevexLabel
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents ValrevexLabel97 As valrevexLabel
    Friend WithEvents valrevexModeZ As valrevexComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents tabJifPorts As System.Windows.Forms.TabPage
    Friend WithEvents grpPortX As System.Windows.Forms.GroupBox
    Friend WithEvents TabVT As System.Windows.Forms.TabPage
    Friend WithEvents TabHistory As System.Windows.Forms.TabPage
    Friend WithEvents grpB2Hist As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexCheckBox2 As valrevexCheckBox
    Friend WithEvents lblB1CellPeriod As valrevexHeader
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents ValrevexTIFport1 As valrevexTIFport
    Friend WithEvents B2CellPeriod As valrevexComboBox
    Friend WithEvents ValrevexTsiSTM11 As valrevexTsiSTM1
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexComboBox7 As valrevexComboBox
    Friend WithEvents ValrevexHeader2 As valrevexHeader
    Friend WithEvents ValrevexComboBox6 As valrevexComboBox
    Friend WithEvents ValrevexHeader1 As valrevexHeader
    Friend WithEvents SyncMode As valrevexLabel
    Friend WithEvents lblSyncMode As valrevexHeader
    Friend WithEvents ValrevexLabel1 As valrevexLabel
    Friend WithEvents ValrevexHeader3 As valrevexHeader
    Friend WithEvents ValrevexLabel2 As valrevexLabel
    Friend WithEvents ValrevexHeader4 As valrevexHeader
    Friend WithEvents ValrevexLabel3 As valrevexLabel
    Friend WithEvents ValrevexHeader5 As valrevexHeader
    Friend WithEvents ValrevexHeader6 As valrevexHeader
    Friend WithEvents ValrevexLabel4 As valrevexLabel
    Friend WithEvents ValrevexLabel5 As valrevexLabel
    Friend WithEvents ValrevexHeader7 As valrevexHeader
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexHeader8 As valrevexHeader
    Friend WithEvents ValrevexHeader9 As valrevexHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PathStatus As valrevexLabel
    Friend WithEvents MplexSectionStatus As valrevexLabel
    Friend WithEvents RegSectionStatus As valrevexLabel
    Friend WithEvents B3FebeCount As valrevexLabel
    Friend WithEvents B3FebeBer As valrevexLabel
    Friend WithEvents B3Count As valrevexLabel

End Class
