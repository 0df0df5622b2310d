Partial Class CIO
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents TabStatus As System.Windows.Forms.TabPage
    Friend WithEvents grbStatusNMS As System.Windows.Forms.GroupBox
    Friend WithEvents grbAddress As System.Windows.Forms.GroupBox
    Friend WithEvents XmtBC96 As VALREVEXControls.valrevexSpinBoxInt
    Friend WithEvents lblXmtBC96 As VALREVEXControls.valrevexHeader
    Friend WithEvents ActualBC96 As VALREVEXControls.valrevexLabel
    Friend WithEvents RcvBC96 As VALREVEXControls.valrevexSpinBoxInt
    Friend WithEvents lblActualBC96 As VALREVEXControls.valrevexHeader
    Friend WithEvents XmtChannels As VALREVEXControls.valrevexComboBox
    Friend WithEvents Slot As VALREVEXControls.valrevexSpinBoxInt
    Friend WithEvents Shelf As VALREVEXControls.valrevexSpinBoxInt
    Friend WithEvents Rack As VALREVEXControls.valrevexSpinBoxInt
    Friend WithEvents lblRcvBC96 As VALREVEXControls.valrevexHeader
    Friend WithEvents lblSlot As VALREVEXControls.valrevexHeader
    Friend WithEvents lblShelf As VALREVEXControls.valrevexHeader
    Friend WithEvents lblRack As VALREVEXControls.valrevexHeader
    Friend WithEvents lblXmtChannels As VALREVEXControls.valrevexHeader
    Friend WithEvents UnitTemperature As VALREVEXControls.valrevexLabel
    Friend WithEvents lblUnitTemperature As VALREVEXControls.valrevexHeader
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents IoBoardType4 As VALREVEXControls.valrevexLabel
    Friend WithEvents IoBoardType3 As VALREVEXControls.valrevexLabel
    Friend WithEvents IoBoardType2 As VALREVEXControls.valrevexLabel
    Friend WithEvents IoBoardType1 As VALREVEXControls.valrevexLabel
    Friend WithEvents lblIoBoardType As VALREVEXControls.valrevexHeader
    Friend WithEvents FarIoBoardType4 As VALREVEXControls.valrevexLabel
    Friend WithEvents FarIoBoardType3 As VALREVEXControls.valrevexLabel
    Friend WithEvents FarIoBoardType2 As VALREVEXControls.valrevexLabel
    Friend WithEvents FarIoBoardType1 As VALREVEXControls.valrevexLabel
    Friend WithEvents lblFarIoBoardType As VALREVEXControls.valrevexHeader
    Friend WithEvents lblInput1 As System.Windows.Forms.Label
    Friend WithEvents lblInput16 As System.Windows.Forms.Label
    Friend WithEvents lblInput15 As System.Windows.Forms.Label
    Friend WithEvents lblInput14 As System.Windows.Forms.Label
    Friend WithEvents lblInput13 As System.Windows.Forms.Label
    Friend WithEvents lblInput12 As System.Windows.Forms.Label
    Friend WithEvents lblInput11 As System.Windows.Forms.Label
    Friend WithEvents lblInput10 As System.Windows.Forms.Label
    Friend WithEvents lblInput9 As System.Windows.Forms.Label
    Friend WithEvents lblInput8 As System.Windows.Forms.Label
    Friend WithEvents lblInput7 As System.Windows.Forms.Label
    Friend WithEvents lblInput6 As System.Windows.Forms.Label
    Friend WithEvents lblInput5 As System.Windows.Forms.Label
    Friend WithEvents lblInput4 As System.Windows.Forms.Label
    Friend WithEvents lblInput3 As System.Windows.Forms.Label
    Friend WithEvents lblInput2 As System.Windows.Forms.Label
    Friend WithEvents lblExtInput As VALREVEXControls.valrevexHeader
    Friend WithEvents ExtInput1 As VALREVEXControls.valrevexLabel
    Friend WithEvents ExtInput2 As VALREVEXControls.valrevexLabel
    Friend WithEvents ExtInput16 As VALREVEXControls.valrevexLabel
    Friend WithEvents ExtInput15 As VALREVEXControls.valrevexLabel
    Friend WithEvents ExtInput14 As VALREVEXControls.valrevexLabel
    Friend WithEvents ExtInput13 As VALREVEXControls.valrevexLabel
    Friend WithEvents ExtInput12 As VALREVEXControls.valrevexLabel
    Friend WithEvents ExtInput11 As VALREVEXControls.valrevexLabel
    Friend WithEvents ExtInput10 As VALREVEXControls.valrevexLabel
    Friend WithEvents ExtInput9 As VALREVEXControls.valrevexLabel
    Friend WithEvents ExtInput8 As VALREVEXControls.valrevexLabel
    Friend WithEvents ExtInput7 As VALREVEXControls.valrevexLabel
    Friend WithEvents ExtInput6 As VALREVEXControls.valrevexLabel
    Friend WithEvents ExtInput5 As VALREVEXControls.valrevexLabel
    Friend WithEvents ExtInput4 As VALREVEXControls.valrevexLabel
    Friend WithEvents ExtInput3 As VALREVEXControls.valrevexLabel
    Friend WithEvents lblForeignAlarm As VALREVEXControls.valrevexHeader
    Friend WithEvents lblXmtStatus As VALREVEXControls.valrevexHeader
    Friend WithEvents XmtStatus3 As VALREVEXControls.valrevexLabel
    Friend WithEvents XmtStatus4 As VALREVEXControls.valrevexLabel
    Friend WithEvents XmtStatus5 As VALREVEXControls.valrevexLabel
    Friend WithEvents XmtStatus6 As VALREVEXControls.valrevexLabel
    Friend WithEvents XmtStatus7 As VALREVEXControls.valrevexLabel
    Friend WithEvents XmtStatus8 As VALREVEXControls.valrevexLabel
    Friend WithEvents XmtStatus9 As VALREVEXControls.valrevexLabel
    Friend WithEvents XmtStatus10 As VALREVEXControls.valrevexLabel
    Friend WithEvents XmtStatus11 As VALREVEXControls.valrevexLabel
    Friend WithEvents XmtStatus12 As VALREVEXControls.valrevexLabel
    Friend WithEvents XmtStatus13 As VALREVEXControls.valrevexLabel
    Friend WithEvents XmtStatus14 As VALREVEXControls.valrevexLabel
    Friend WithEvents XmtStatus15 As VALREVEXControls.valrevexLabel
    Friend WithEvents XmtStatus16 As VALREVEXControls.valrevexLabel
    Friend WithEvents XmtStatus2 As VALREVEXControls.valrevexLabel
    Friend WithEvents XmtStatus1 As VALREVEXControls.valrevexLabel
    Friend WithEvents lblInputStatus As VALREVEXControls.valrevexHeader
    Friend WithEvents InputStatus3 As VALREVEXControls.valrevexLabel
    Friend WithEvents InputStatus4 As VALREVEXControls.valrevexLabel
    Friend WithEvents InputStatus5 As VALREVEXControls.valrevexLabel
    Friend WithEvents InputStatus6 As VALREVEXControls.valrevexLabel
    Friend WithEvents InputStatus7 As VALREVEXControls.valrevexLabel
    Friend WithEvents InputStatus8 As VALREVEXControls.valrevexLabel
    Friend WithEvents InputStatus9 As VALREVEXControls.valrevexLabel
    Friend WithEvents InputStatus10 As VALREVEXControls.valrevexLabel
    Friend WithEvents InputStatus11 As VALREVEXControls.valrevexLabel
    Friend WithEvents InputStatus12 As VALREVEXControls.valrevexLabel
    Friend WithEvents InputStatus13 As VALREVEXControls.valrevexLabel
    Friend WithEvents InputStatus14 As VALREVEXControls.valrevexLabel
    Friend WithEvents InputStatus15 As VALREVEXControls.valrevexLabel
    Friend WithEvents InputStatus16 As VALREVEXControls.valrevexLabel
    Friend WithEvents InputStatus2 As VALREVEXControls.valrevexLabel
    Friend WithEvents InputStatus1 As VALREVEXControls.valrevexLabel
    Friend WithEvents CctDelay16 As VALREVEXControls.valrevexComboBox
    Friend WithEvents CctDelay15 As VALREVEXControls.valrevexComboBox
    Friend WithEvents CctDelay14 As VALREVEXControls.valrevexComboBox
    Friend WithEvents CctDelay13 As VALREVEXControls.valrevexComboBox
    Friend WithEvents CctDelay12 As VALREVEXControls.valrevexComboBox
    Friend WithEvents CctDelay11 As VALREVEXControls.valrevexComboBox
End Class
