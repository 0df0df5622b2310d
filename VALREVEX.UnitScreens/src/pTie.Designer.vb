Partial Class pTie
    Inherits UnitBaseControl

    'Control overrides dispose to clean up the component list.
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
    Friend WithEvents TabJvtData As System.Windows.Forms.TabPage
    Friend WithEvents grbJvtSel As System.Windows.Forms.GroupBox
    Friend WithEvents grbJvtData As System.Windows.Forms.GroupBox
    Friend WithEvents pnlLegend As System.Windows.Forms.Panel
    Friend WithEvents lblV5 As System.Windows.Forms.Label
    Friend WithEvents lblV2 As System.Windows.Forms.Label
    Friend WithEvents lblV1 As System.Windows.Forms.Label
    Friend WithEvents grbDS1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblTemperature As valrevexHeader
    Friend WithEvents Temperature As valrevexLabel
    Friend WithEvents TabTieStatus As System.Windows.Forms.TabPage
    Friend WithEvents TabErrors As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Slot7 As valrevexComboBox
    Friend WithEvents XmtByte7 As valrevexComboBox
    Friend WithEvents RcvByte7 As valrevexLabel
    Friend WithEvents TU7 As valrevexLabel
    Friend WithEvents Status7 As valrevexLabel
    Friend WithEvents Output7 As valrevexLabel
    Friend WithEvents Slot6 As valrevexComboBox
    Friend WithEvents XmtByte6 As valrevexComboBox
    Friend WithEvents RcvByte6 As valrevexLabel
    Friend WithEvents TU6 As valrevexLabel
    Friend WithEvents Status6 As valrevexLabel
    Friend WithEvents Output6 As valrevexLabel
    Friend WithEvents Slot5 As valrevexComboBox
    Friend WithEvents XmtByte5 As valrevexComboBox
    Friend WithEvents RcvByte5 As valrevexLabel
    Friend WithEvents TU5 As valrevexLabel
    Friend WithEvents Status5 As valrevexLabel
    Friend WithEvents Output5 As valrevexLabel
    Friend WithEvents Slot4 As valrevexComboBox
    Friend WithEvents XmtByte4 As valrevexComboBox
    Friend WithEvents RcvByte4 As valrevexLabel
    Friend WithEvents lblRcvByte As valrevexHeader
    Friend WithEvents lblTu As valrevexHeader
    Friend WithEvents TU4 As valrevexLabel
    Friend WithEvents Status4 As valrevexLabel
    Friend WithEvents Output4 As valrevexLabel
    Friend WithEvents Slot3 As valrevexComboBox
    Friend WithEvents TU3 As valrevexLabel
    Friend WithEvents Status3 As valrevexLabel
    Friend WithEvents Output3 As valrevexLabel
    Friend WithEvents RcvByte3 As valrevexLabel
    Friend WithEvents Slot2 As valrevexComboBox
    Friend WithEvents TU2 As valrevexLabel
    Friend WithEvents Status2 As valrevexLabel
    Friend WithEvents Output2 As valrevexLabel
    Friend WithEvents RcvByte2 As valrevexLabel
    Friend WithEvents Slot1 As valrevexComboBox
    Friend WithEvents TU1 As valrevexLabel
    Friend WithEvents Status1 As valrevexLabel
    Friend WithEvents Output1 As valrevexLabel
    Friend WithEvents RcvByte1 As valrevexLabel
    Friend WithEvents lblStatus As valrevexHeader
    Friend WithEvents lblOutput As valrevexHeader
    Friend WithEvents lblXmtByte As valrevexHeader
    Friend WithEvents XmtByte1 As valrevexComboBox
    Friend WithEvents XmtByte2 As valrevexComboBox
    Friend WithEvents XmtByte3 As valrevexComboBox
    Friend WithEvents lblTieCable As valrevexHeader
    Friend WithEvents BerThresh7 As valrevexComboBox
    Friend WithEvents TuB7 As valrevexLabel
    Friend WithEvents FarCount7 As valrevexLabel
    Friend WithEvents FarBer7 As valrevexLabel
    Friend WithEvents BerThresh6 As valrevexComboBox
    Friend WithEvents TuB6 As valrevexLabel
    Friend WithEvents FarCount6 As valrevexLabel
End Class
