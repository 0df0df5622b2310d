Partial Class VIDEO_I
    Inherits UnitBaseControl

    '''<summary>
    '''lblMotionMessageGroup control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents lblMotionMessageGroup As Global.VALREVEX.VALREVEX.valrevexHeader

    '''<summary>
    '''lblMotionMessageVportVna control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents lblMotionMessageVportVna As Global.VALREVEX.VALREVEX.valrevexHeader

    '''<summary>
    '''MotionThreshold control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents MotionThreshold As Global.VALREVEX.VALREVEX.valrevexSpinBoxInt

    '''<summary>
    '''VideoForceEnabled control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents VideoForceEnabled As Global.VALREVEX.VALREVEX.valrevexComboBox

    '''<summary>
    '''VideoNowEnabled control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents VideoNowEnabled As Global.VALREVEX.VALREVEX.valrevexLabel

    '''<summary>
    '''VideoWantedEnabled control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents VideoWantedEnabled As Global.VALREVEX.VALREVEX.valrevexLabel

    '''<summary>
    '''lblVideoWantedEnabled control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents lblVideoWantedEnabled As Global.VALREVEX.VALREVEX.valrevexHeader

    '''<summary>
    '''grbBasicSetupMB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents grbBasicSetupMB1 As Global.System.Windows.Forms.GroupBox

    '''<summary>
    '''rbVnaMB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents rbVnaMB1 As Global.VALREVEX.VALREVEX.RadioButtonColored

    '''<summary>
    '''rbBroadcastMB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents rbBroadcastMB1 As Global.VALREVEX.VALREVEX.RadioButtonColored

    '''<summary>
    '''FarVnaNumMB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents FarVnaNumMB1 As Global.VALREVEX.VALREVEX.valrevexSpinBoxInt

    '''<summary>
    '''FarVportVnaMB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents FarVportVnaMB1 As Global.VALREVEX.VALREVEX.valrevexComboBox

    '''<summary>
    '''FarVnaMultMB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents FarVnaMultMB1 As Global.VALREVEX.VALREVEX.valrevexSpinBoxInt

    '''<summary>
    '''FarVportBrdcMB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents FarVportBrdcMB1 As Global.VALREVEX.VALREVEX.valrevexComboBox

    '''<summary>
    '''lblFarVnaNumMB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents lblFarVnaNumMB1 As Global.VALREVEX.VALREVEX.valrevexHeader

    '''<summary>
    '''lblFarVnaMultMB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents lblFarVnaMultMB1 As Global.VALREVEX.VALREVEX.valrevexHeader

    '''<summary>
    '''lblFarVportBrdcMB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents lblFarVportBrdcMB1 As Global.VALREVEX.VALREVEX.valrevexHeader

    '''<summary>
    '''lblFarVportVnaMB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents lblFarVportVnaMB1 As Global.VALREVEX.VALREVEX.valrevexHeader

    '''<summary>
    '''InterfaceTypeMB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents InterfaceTypeMB1 As Global.VALREVEX.VALREVEX.valrevexHeader

    '''<summary>
    '''AddressModeMB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents AddressModeMB1 As Global.VALREVEX.VALREVEX.valrevexComboBox

    '''<summary>
    '''lblInterfaceTypeMB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents lblInterfaceTypeMB1 As Global.VALREVEX.VALREVEX.valrevexHeader

    '''<summary>
    '''lblAddressModeMB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents lblAddressModeMB1 As Global.VALREVEX.VALREVEX.valrevexHeader

    '''<summary>
    '''grbDynamicMB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents grbDynamicMB1 As Global.System.Windows.Forms.GroupBox

    '''<summary>
    '''ESC1MB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents ESC1MB1 As Global.VALREVEX.VALREVEX.valrevexSpinBoxInt

    '''<summary>
    '''ESC2MB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents ESC2MB1 As Global.VALREVEX.VALREVEX.valrevexSpinBoxInt

    '''<summary>
    '''lblESC2MB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents lblESC2MB1 As Global.VALREVEX.VALREVEX.valrevexHeader

    '''<summary>
    '''lblESC1MB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents lblESC1MB1 As Global.VALREVEX.VALREVEX.valrevexHeader

    '''<summary>
    '''grbEchoMB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents grbEchoMB1 As Global.System.Windows.Forms.GroupBox

    '''<summary>
    '''GroupEnabledMB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents GroupEnabledMB1 As Global.VALREVEX.VALREVEX.valrevexCheckBox

    '''<summary>
    '''EchoGroupMB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents EchoGroupMB1 As Global.VALREVEX.VALREVEX.valrevexSpinBoxInt

    '''<summary>
    '''lblEchoGroupMB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents lblEchoGroupMB1 As Global.VALREVEX.VALREVEX.valrevexHeader

    '''<summary>
    '''grbBasicSetupMB2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents grbBasicSetupMB2 As Global.System.Windows.Forms.GroupBox

    '''<summary>
    '''rbVnaMB2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents rbVnaMB2 As Global.VALREVEX.VALREVEX.RadioButtonColored

    '''<summary>
    '''rbBroadcastMB2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents rbBroadcastMB2 As Global.VALREVEX.VALREVEX.RadioButtonColored

    '''<summary>
    '''FarVnaNumMB2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents FarVnaNumMB2 As Global.VALREVEX.VALREVEX.valrevexSpinBoxInt

    '''<summary>
    '''FarVportVnaMB2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents FarVportVnaMB2 As Global.VALREVEX.VALREVEX.valrevexComboBox

    '''<summary>
    '''FarVnaMultMB2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents FarVnaMultMB2 As Global.VALREVEX.VALREVEX.valrevexSpinBoxInt

    '''<summary>
    '''FarVportBrdcMB2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents FarVportBrdcMB2 As Global.VALREVEX.VALREVEX.valrevexComboBox

    '''<summary>
    '''lblFarVnaNumMB2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents lblFarVnaNumMB2 As Global.VALREVEX.VALREVEX.valrevexHeader

    '''<summary>
    '''lblFarVnaMultMB2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents lblFarVnaMultMB2 As Global.VALREVEX.VALREVEX.valrevexHeader

    '''<summary>
    '''lblFarVportBrdcMB2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents lblFarVportBrdcMB2 As Global.VALREVEX.VALREVEX.valrevexHeader

    '''<summary>
    '''lblFarVportVnaMB2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents lblFarVportVnaMB2 As Global.VALREVEX.VALREVEX.valrevexHeader

    '''<summary>
    '''InterfaceTypeMB2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents InterfaceTypeMB2 As Global.VALREVEX.VALREVEX.valrevexHeader

    '''<summary>
    '''AddressModeMB2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents AddressModeMB2 As Global.VALREVEX.VALREVEX.valrevexComboBox

    '''<summary>
    '''lblInterfaceTypeMB2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents lblInterfaceTypeMB2 As Global.VALREVEX.VALREVEX.valrevexHeader

    '''<summary>
    '''lblAddressModeMB2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents lblAddressModeMB2 As Global.VALREVEX.VALREVEX.valrevexHeader

    '''<summary>
    '''grbDynamicMB2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents grbDynamicMB2 As Global.System.Windows.Forms.GroupBox

    '''<summary>
    '''ESC1MB2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents ESC1MB2 As Global.VALREVEX.VALREVEX.valrevexSpinBoxInt

    '''<summary>
    '''ESC2MB2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents ESC2MB2 As Global.VALREVEX.VALREVEX.valrevexSpinBoxInt

    '''<summary>
    '''lblESC2MB2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents lblESC2MB2 As Global.VALREVEX.VALREVEX.valrevexHeader

    '''<summary>
    '''lblESC1MB2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents lblESC1MB2 As Global.VALREVEX.VALREVEX.valrevexHeader

    '''<summary>
    '''grbEchoMB2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents grbEchoMB2 As Global.System.Windows.Forms.GroupBox

    '''<summary>
    '''GroupEnabledMB2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents GroupEnabledMB2 As Global.VALREVEX.VALREVEX.valrevexCheckBox

    '''<summary>
    '''EchoGroupMB2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents EchoGroupMB2 As Global.VALREVEX.VALREVEX.valrevexSpinBoxInt

    '''<summary>
    '''lblEchoGroupMB2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents lblEchoGroupMB2 As Global.VALREVEX.VALREVEX.valrevexHeader

    '''<summary>
    '''grbBasicSetupSB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents grbBasicSetupSB1 As Global.System.Windows.Forms.GroupBox

    '''<summary>
    '''InterfaceTypeSB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents InterfaceTypeSB1 As Global.VALREVEX.VALREVEX.valrevexComboBox

    '''<summary>
    '''AddressModeSB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents AddressModeSB1 As Global.VALREVEX.VALREVEX.valrevexComboBox

    '''<summary>
    '''AddressModeCinSB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents AddressModeCinSB1 As Global.VALREVEX.VALREVEX.valrevexComboBox

    '''<summary>
    '''AddressModeCoutSB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents AddressModeCoutSB1 As Global.VALREVEX.VALREVEX.valrevexComboBox

    '''<summary>
    '''rbVnaSB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents rbVnaSB1 As Global.VALREVEX.VALREVEX.RadioButtonColored

    '''<summary>
    '''rbBroadcastSB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents rbBroadcastSB1 As Global.VALREVEX.VALREVEX.RadioButtonColored

    '''<summary>
    '''FarVnaNumSB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents FarVnaNumSB1 As Global.VALREVEX.VALREVEX.valrevexSpinBoxInt

    '''<summary>
    '''FarVportVnaSB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents FarVportVnaSB1 As Global.VALREVEX.VALREVEX.valrevexComboBox

    '''<summary>
    '''FarVnaMultSB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents FarVnaMultSB1 As Global.VALREVEX.VALREVEX.valrevexSpinBoxInt

    '''<summary>
    '''FarVportBrdcSB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents FarVportBrdcSB1 As Global.VALREVEX.VALREVEX.valrevexComboBox

    '''<summary>
    '''lblFarVnaNumSB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents lblFarVnaNumSB1 As Global.VALREVEX.VALREVEX.valrevexHeader

    '''<summary>
    '''lblFarVportVnaSB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents lblFarVportVnaSB1 As Global.VALREVEX.VALREVEX.valrevexHeader

    '''<summary>
    '''lblFarVnaMultSB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents lblFarVnaMultSB1 As Global.VALREVEX.VALREVEX.valrevexHeader

    '''<summary>
    '''lblFarVportBrdcSB1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents lblFarVportBrdcSB1 As Global.VALREVEX.VALREVEX.valrevexHeader
End Class
