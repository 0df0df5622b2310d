' repeated on another piece of this class: <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class T1E1
    Inherits UnitBaseControl

    ''' <summary>
    ''' Declared WithEvents so that any partial piece of T1E1 can attach handlers with a Handles
    ''' clause, as LineCode_DropDown does. Assigning a new control to such a field moves those
    ''' handlers to it.
    ''' </summary>
    Friend WithEvents MySlot As valrevexSpinBoxInt
    ''' <summary>
    ''' AlarmEnable, BpvSeconds, btnClearBpv, lblT1E1Monitor, lblT1E1Test, rbSlot and T1E1Status are
    ''' declared here only with suffixes 5 to 7. LboFt, PortAlias and PrbsCount run from 1 to 7.
    ''' </summary>
    Friend WithEvents AlarmEnable5 As VALREVEX.valrevexComboBox
    Friend WithEvents AlarmEnable6 As VALREVEX.valrevexComboBox
    Friend WithEvents AlarmEnable7 As VALREVEX.valrevexComboBox
    Friend WithEvents BpvSeconds5 As VALREVEX.valrevexLabel
    Friend WithEvents BpvSeconds6 As VALREVEX.valrevexLabel
    Friend WithEvents BpvSeconds7 As VALREVEX.valrevexLabel
    ''' <summary>
    ''' These are check boxes despite the btn prefix, so code that casts or reads them must use
    ''' valrevexCheckBox members.
    ''' </summary>
    Friend WithEvents btnClearBpv5 As VALREVEX.valrevexCheckBox
    Friend WithEvents btnClearBpv6 As VALREVEX.valrevexCheckBox
    Friend WithEvents btnClearBpv7 As VALREVEX.valrevexCheckBox
    Friend WithEvents jvtDataTableE1 As VALREVEX.valrevexTtuData
    Friend WithEvents lblPortAlias As VALREVEX.valrevexHeader
    ''' <summary>
    ''' Standard Windows Forms labels rather than valrevexLabel, so only System.Windows.Forms.Label
    ''' members are available on them.
    ''' </summary>
    Friend WithEvents lblT1E1Monitor_5 As System.Windows.Forms.Label
    Friend WithEvents lblT1E1Monitor_6 As System.Windows.Forms.Label
    Friend WithEvents lblT1E1Monitor_7 As System.Windows.Forms.Label
    Friend WithEvents lblT1E1Test_5 As System.Windows.Forms.Label
    Friend WithEvents lblT1E1Test_6 As System.Windows.Forms.Label
    Friend WithEvents lblT1E1Test_7 As System.Windows.Forms.Label
    Friend WithEvents LboFt1 As VALREVEX.valrevexLabel
    Friend WithEvents LboFt2 As VALREVEX.valrevexLabel
    Friend WithEvents LboFt3 As VALREVEX.valrevexLabel
    Friend WithEvents LboFt4 As VALREVEX.valrevexLabel
    Friend WithEvents LboFt5 As VALREVEX.valrevexLabel
    Friend WithEvents LboFt6 As VALREVEX.valrevexLabel
    Friend WithEvents LboFt7 As VALREVEX.valrevexLabel
    Friend WithEvents OpModeSleep As VALREVEX.valrevexComboBox
    Friend WithEvents PortAlias1 As VALREVEX.valrevexTextBox
    Friend WithEvents PortAlias2 As VALREVEX.valrevexTextBox
    Friend WithEvents PortAlias3 As VALREVEX.valrevexTextBox
    Friend WithEvents PortAlias4 As VALREVEX.valrevexTextBox
    Friend WithEvents PortAlias5 As VALREVEX.valrevexTextBox
    Friend WithEvents PortAlias6 As VALREVEX.valrevexTextBox
    Friend WithEvents PortAlias7 As VALREVEX.valrevexTextBox
    Friend WithEvents PrbsCount1 As VALREVEX.valrevexLabel
    Friend WithEvents PrbsCount2 As VALREVEX.valrevexLabel
    Friend WithEvents PrbsCount3 As VALREVEX.valrevexLabel
    Friend WithEvents PrbsCount4 As VALREVEX.valrevexLabel
    Friend WithEvents PrbsCount5 As VALREVEX.valrevexLabel
    Friend WithEvents PrbsCount6 As VALREVEX.valrevexLabel
    Friend WithEvents PrbsCount7 As VALREVEX.valrevexLabel
    ''' <summary>
    ''' Standard RadioButtons that share a container are mutually exclusive, so checking one of
    ''' rbSlot5 to rbSlot7 unchecks the others in the same container.
    ''' </summary>
    Friend WithEvents rbSlot5 As System.Windows.Forms.RadioButton
    Friend WithEvents rbSlot6 As System.Windows.Forms.RadioButton
    Friend WithEvents rbSlot7 As System.Windows.Forms.RadioButton
    Friend WithEvents T1E1Status5 As VALREVEX.valrevexLabel
    Friend WithEvents T1E1Status6 As VALREVEX.valrevexLabel
    Friend WithEvents T1E1Status7 As VALREVEX.valrevexLabel
End Class
