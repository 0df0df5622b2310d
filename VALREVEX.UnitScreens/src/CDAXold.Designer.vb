Partial Class CDAXold
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
            If Not (Me.cmSlot Is Nothing) Then Me.cmSlot.Dispose() : Me.cmSlot = Nothing
            If Not (Me.cmPort Is Nothing) Then Me.cmPort.Dispose() : Me.cmPort = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabChannels As System.Windows.Forms.TabPage
    Friend WithEvents TabJvtData As System.Windows.Forms.TabPage
    Friend WithEvents pnlLegend As System.Windows.Forms.Panel
    Friend WithEvents lblCh1 As System.Windows.Forms.Label
    Friend WithEvents lblPsfr As System.Windows.Forms.Label
    Friend WithEvents lblV5 As System.Windows.Forms.Label
    Friend WithEvents lblV2 As System.Windows.Forms.Label
    Friend WithEvents lblV1 As System.Windows.Forms.Label
    Friend WithEvents JvtPortP As System.Windows.Forms.RadioButton
    Friend WithEvents JvtPortQ As System.Windows.Forms.RadioButton
    Friend WithEvents JvtPortR As System.Windows.Forms.RadioButton
    Friend WithEvents JvtPortS As System.Windows.Forms.RadioButton
    Friend WithEvents grbUnit As System.Windows.Forms.GroupBox
    Friend WithEvents grbChans As System.Windows.Forms.GroupBox
    Friend WithEvents lblUnitStatus As valrevexHeader
    Friend WithEvents UnitStatus As valrevexLabel
    Friend WithEvents grbLocation As System.Windows.Forms.GroupBox
    Friend WithEvents lblSlot As valrevexHeader
    Friend WithEvents lblShelf As valrevexHeader
    Friend WithEvents lblRack As valrevexHeader
    Friend WithEvents Rack As valrevexSpinBoxInt
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Temperature As valrevexLabel
    Friend WithEvents Paddleboard As valrevexLabel
    Friend WithEvents lblPaddleboard As valrevexHeader
    Friend WithEvents lblTemperature As valrevexHeader
    Friend WithEvents JvtVt7 As valrevexLabel
    Friend WithEvents JvtVt6 As valrevexLabel
    Friend WithEvents JvtVt5 As valrevexLabel
    Friend WithEvents JvtVt4 As valrevexLabel
    Friend WithEvents JvtVt3 As valrevexLabel
    Friend WithEvents JvtVt2 As valrevexLabel
    Friend WithEvents JvtVt1 As valrevexLabel
    Friend WithEvents lblCvCount As valrevexHeader
    Friend WithEvents CvCount7 As valrevexLabel
    Friend WithEvents CvCount6 As valrevexLabel
    Friend WithEvents CvCount5 As valrevexLabel
    Friend WithEvents CvCount4 As valrevexLabel
    Friend WithEvents CvCount3 As valrevexLabel
    Friend WithEvents CvCount2 As valrevexLabel
    Friend WithEvents CvCount1 As valrevexLabel
    Friend WithEvents lblBerCount As valrevexHeader
    Friend WithEvents BerCount7 As valrevexLabel
    Friend WithEvents BerCount6 As valrevexLabel
    Friend WithEvents BerCount5 As valrevexLabel
    Friend WithEvents BerCount4 As valrevexLabel
    Friend WithEvents BerCount3 As valrevexLabel
    Friend WithEvents BerCount2 As valrevexLabel
    Friend WithEvents BerCount1 As valrevexLabel
    Friend WithEvents lblFarCvCount As valrevexHeader
    Friend WithEvents FarCvCount7 As valrevexLabel
    Friend WithEvents FarCvCount6 As valrevexLabel
    Friend WithEvents FarCvCount5 As valrevexLabel
    Friend WithEvents FarCvCount4 As valrevexLabel
    Friend WithEvents FarCvCount3 As valrevexLabel
    Friend WithEvents FarCvCount2 As valrevexLabel
    Friend WithEvents FarCvCount1 As valrevexLabel
    Friend WithEvents lblFarBerCount As valrevexHeader
    Friend WithEvents FarBerCount5 As valrevexLabel
    Friend WithEvents FarBerCount4 As valrevexLabel
    Friend WithEvents FarBerCount3 As valrevexLabel
    Friend WithEvents FarBerCount2 As valrevexLabel
    Friend WithEvents FarBerCount1 As valrevexLabel
    Friend WithEvents FarBerCount7 As valrevexLabel
    Friend WithEvents FarBerCount6 As valrevexLabel
    Friend WithEvents XmtTestByte3 As valrevexComboBox
    Friend WithEvents XmtTestByte4 As valrevexComboBox
    Friend WithEvents XmtTestByte5 As valrevexComboBox
    Friend WithEvents XmtTestByte6 As valrevexComboBox
End Class
