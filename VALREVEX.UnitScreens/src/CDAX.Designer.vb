Partial Class CDAX
    Inherits UnitBaseControl

    'Control overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
                components = Nothing
            End If
            If Not cmSlot Is Nothing Then
                cmSlot.Dispose()
                cmSlot = Nothing
            End If
            If Not cmPort Is Nothing Then
                cmPort.Dispose()
                cmPort = Nothing
            End If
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
    Friend WithEvents lblUnitStatus As VALREVEXControls.valrevexHeader
    Friend WithEvents UnitStatus As VALREVEXControls.valrevexLabel
    Friend WithEvents grbLocation As System.Windows.Forms.GroupBox
    Friend WithEvents lblSlot As VALREVEXControls.valrevexHeader
    Friend WithEvents lblShelf As VALREVEXControls.valrevexHeader
    Friend WithEvents lblRack As VALREVEXControls.valrevexHeader
    Friend WithEvents Rack As VALREVEXControls.valrevexSpinBoxInt
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Temperature As VALREVEXControls.valrevexLabel
    Friend WithEvents Paddleboard As VALREVEXControls.valrevexLabel
    Friend WithEvents lblPaddleboard As VALREVEXControls.valrevexHeader
    Friend WithEvents lblTemperature As VALREVEXControls.valrevexHeader
    Friend WithEvents JvtVt7 As VALREVEXControls.valrevexLabel
    Friend WithEvents JvtVt6 As VALREVEXControls.valrevexLabel
    Friend WithEvents JvtVt5 As VALREVEXControls.valrevexLabel
    Friend WithEvents JvtVt4 As VALREVEXControls.valrevexLabel
    Friend WithEvents JvtVt3 As VALREVEXControls.valrevexLabel
    Friend WithEvents JvtVt2 As VALREVEXControls.valrevexLabel
    Friend WithEvents JvtVt1 As VALREVEXControls.valrevexLabel
    Friend WithEvents lblCvCount As VALREVEXControls.valrevexHeader
    Friend WithEvents CvCount7 As VALREVEXControls.valrevexLabel
    Friend WithEvents CvCount6 As VALREVEXControls.valrevexLabel
    Friend WithEvents CvCount5 As VALREVEXControls.valrevexLabel
    Friend WithEvents CvCount4 As VALREVEXControls.valrevexLabel
    Friend WithEvents CvCount3 As VALREVEXControls.valrevexLabel
    Friend WithEvents CvCount2 As VALREVEXControls.valrevexLabel
    Friend WithEvents CvCount1 As VALREVEXControls.valrevexLabel
    Friend WithEvents lblBerCount As VALREVEXControls.valrevexHeader
    Friend WithEvents BerCount7 As VALREVEXControls.valrevexLabel
    Friend WithEvents BerCount6 As VALREVEXControls.valrevexLabel
    Friend WithEvents BerCount5 As VALREVEXControls.valrevexLabel
    Friend WithEvents BerCount4 As VALREVEXControls.valrevexLabel
    Friend WithEvents BerCount3 As VALREVEXControls.valrevexLabel
    Friend WithEvents BerCount2 As VALREVEXControls.valrevexLabel
    Friend WithEvents BerCount1 As VALREVEXControls.valrevexLabel
    Friend WithEvents lblFarCvCount As VALREVEXControls.valrevexHeader
    Friend WithEvents FarCvCount7 As VALREVEXControls.valrevexLabel
    Friend WithEvents FarCvCount6 As VALREVEXControls.valrevexLabel
    Friend WithEvents FarCvCount5 As VALREVEXControls.valrevexLabel
    Friend WithEvents FarCvCount4 As VALREVEXControls.valrevexLabel
    Friend WithEvents FarCvCount3 As VALREVEXControls.valrevexLabel
    Friend WithEvents FarCvCount2 As VALREVEXControls.valrevexLabel
End Class
