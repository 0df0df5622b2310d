Partial Class VIDEO_I
    Inherits UnitBaseControl

#Region "SB1"

    Friend WithEvents grbDynamicSB1 As System.Windows.Forms.GroupBox
    Friend WithEvents ESC1SB1 As valrevexSpinBoxInt
    Friend WithEvents ESC2SB1 As valrevexSpinBoxInt
    Friend WithEvents lblESC2SB1 As valrevexHeader
    Friend WithEvents lblESC1SB1 As valrevexHeader
    Friend WithEvents lblInterfaceTypeSB1 As valrevexHeader
    Friend WithEvents lblAddressModeSB1 As valrevexHeader
    '------Echo------
    Friend WithEvents grbEchoSB1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupEnabledSB1 As valrevexCheckBox
    Friend WithEvents EchoGroupSB1 As valrevexSpinBoxInt
    Friend WithEvents lblEchoGroupSB1 As valrevexHeader

#End Region
#Region "SB2"
    Friend WithEvents grbBasicSetupSB2 As System.Windows.Forms.GroupBox
    Friend WithEvents InterfaceTypeSB2 As valrevexComboBox
    Friend WithEvents AddressModeSB2 As valrevexComboBox
    Friend WithEvents AddressModeCinSB2 As valrevexComboBox
    Friend WithEvents AddressModeCoutSB2 As valrevexComboBox
    Friend WithEvents rbVnaSB2 As RadioButtonColored
    Friend WithEvents rbBroadcastSB2 As RadioButtonColored
    Friend WithEvents FarVnaNumSB2 As valrevexSpinBoxInt
    Friend WithEvents FarVportVnaSB2 As valrevexComboBox
    Friend WithEvents FarVnaMultSB2 As valrevexSpinBoxInt
    Friend WithEvents FarVportBrdcSB2 As valrevexComboBox
    Friend WithEvents lblFarVnaNumSB2 As valrevexHeader
    Friend WithEvents lblFarVportVnaSB2 As valrevexHeader
    Friend WithEvents lblFarVnaMultSB2 As valrevexHeader
    Friend WithEvents lblFarVportBrdcSB2 As valrevexHeader
    Friend WithEvents grbDynamicSB2 As System.Windows.Forms.GroupBox
    Friend WithEvents ESC1SB2 As valrevexSpinBoxInt
    Friend WithEvents ESC2SB2 As valrevexSpinBoxInt
    Friend WithEvents lblESC2SB2 As valrevexHeader
    Friend WithEvents lblESC1SB2 As valrevexHeader
    Friend WithEvents lblInterfaceTypeSB2 As valrevexHeader
    Friend WithEvents lblAddressModeSB2 As valrevexHeader
    '------Echo------
    Friend WithEvents grbEchoSB2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupEnabledSB2 As valrevexCheckBox
    Friend WithEvents EchoGroupSB2 As valrevexSpinBoxInt
    Friend WithEvents lblEchoGroupSB2 As valrevexHeader

#End Region

#Region "SB3"
    Friend WithEvents grbBasicSetupSB3 As System.Windows.Forms.GroupBox
    Friend WithEvents InterfaceTypeSB3 As valrevexComboBox
    Friend WithEvents AddressModeSB3 As valrevexComboBox
    Friend WithEvents AddressModeCinSB3 As valrevexComboBox
    Friend WithEvents AddressModeCoutSB3 As valrevexComboBox
    Friend WithEvents rbVnaSB3 As RadioButtonColored
    Friend WithEvents rbBroadcastSB3 As RadioButtonColored
    Friend WithEvents FarVnaNumSB3 As valrevexSpinBoxInt
    Friend WithEvents FarVportVnaSB3 As valrevexComboBox
    Friend WithEvents FarVnaMultSB3 As valrevexSpinBoxInt
    Friend WithEvents FarVportBrdcSB3 As valrevexComboBox
    Friend WithEvents lblFarVnaNumSB3 As valrevexHeader
    Friend WithEvents lblFarVportVnaSB3 As valrevexHeader
    Friend WithEvents lblFarVportBrdcSB3 As valrevexHeader
    Friend WithEvents lblFarVnaMultSB3 As valrevexHeader
    Friend WithEvents lblInterfaceTypeSB3 As valrevexHeader
    Friend WithEvents lblAddressModeSB3 As valrevexHeader
    Friend WithEvents grbDynamicSB3 As System.Windows.Forms.GroupBox
    Friend WithEvents ESC1SB3 As valrevexSpinBoxInt
    Friend WithEvents ESC2SB3 As valrevexSpinBoxInt
    Friend WithEvents lblESC2SB3 As valrevexHeader
    Friend WithEvents lblESC1SB3 As valrevexHeader
    '------Echo------
    Friend WithEvents grbEchoSB3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupEnabledSB3 As valrevexCheckBox
    Friend WithEvents EchoGroupSB3 As valrevexSpinBoxInt
    Friend WithEvents lblEchoGroupSB3 As valrevexHeader

#End Region


#Region "SB4"
    Friend WithEvents grbBasicSetupSB4 As System.Windows.Forms.GroupBox
    Friend WithEvents InterfaceTypeSB4 As valrevexComboBox
    Friend WithEvents AddressModeSB4 As valrevexComboBox
#End Region
End Class
