' Declares the controls of this CDAXold screen as Friend WithEvents fields: PRBS test, pattern and
' alert-enable combo boxes with their headers, clear and error-insertion check boxes, and PTM and
' bulk-setting menu items. Because the class is partial, every other part of CDAXold shares these
' fields, and WithEvents lets its methods handle their events through Handles clauses. Each field
' is Nothing until a control is assigned, so using one earlier throws a NullReferenceException.
Imports ValrevexControls

Partial Class CDAXold
    Inherits UnitBaseControl

    ''' <summary>
    ''' PRBS test has only Q and R boxes, while the pattern and alert-enable rows below have S, P, Q
    ''' and R.
    ''' </summary>
    Friend WithEvents PRBSTestQ As valrevexComboBox
    Friend WithEvents PRBSTestR As valrevexComboBox
    Friend WithEvents lblPRBSTest As valrevexHeader
    Friend WithEvents PRBSPatternS As valrevexComboBox
    Friend WithEvents PRBSPatternP As valrevexComboBox
    Friend WithEvents PRBSPatternQ As valrevexComboBox
    Friend WithEvents PRBSPatternR As valrevexComboBox
    Friend WithEvents lblPRBSPattern As valrevexHeader
    Friend WithEvents ClearCounts As valrevexCheckBox
    Friend WithEvents AlertEnableS As valrevexComboBox
    Friend WithEvents AlertEnableP As valrevexComboBox
    Friend WithEvents AlertEnableQ As valrevexComboBox
    Friend WithEvents AlertEnableR As valrevexComboBox
    Friend WithEvents lblAlertEnable As valrevexHeader
    Friend WithEvents SetAllToCleared As System.Windows.Forms.MenuItem
    Friend WithEvents ResetAllCleared As System.Windows.Forms.MenuItem
    Friend WithEvents ClearXConnect As valrevexCheckBox
    Friend WithEvents HpPtmChA As System.Windows.Forms.MenuItem
    Friend WithEvents PtmSiteChA As System.Windows.Forms.MenuItem
    Friend WithEvents EndPtmPortQChA As System.Windows.Forms.MenuItem
    Friend WithEvents EndPtmPortPChA As System.Windows.Forms.MenuItem
    Friend WithEvents PtmSiteChACh1 As System.Windows.Forms.MenuItem
    Friend WithEvents PortQChACh1 As System.Windows.Forms.MenuItem
    Friend WithEvents PortPChACh1 As System.Windows.Forms.MenuItem
    Friend WithEvents HpPtmChB As System.Windows.Forms.MenuItem
    Friend WithEvents PtmSiteChB As System.Windows.Forms.MenuItem
    Friend WithEvents PtmSiteChBCh1 As System.Windows.Forms.MenuItem
    Friend WithEvents EndPtmPortQChB As System.Windows.Forms.MenuItem
    Friend WithEvents PortQChBCh1 As System.Windows.Forms.MenuItem
    Friend WithEvents EndPtmPortPChB As System.Windows.Forms.MenuItem
    Friend WithEvents PortPChBCh1 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The four InsertError boxes follow the S, P, Q and R suffixes of the combo rows.
    ''' </summary>
    Friend WithEvents InsertErrorS As valrevexCheckBox
    Friend WithEvents InsertErrorR As valrevexCheckBox
    Friend WithEvents InsertErrorQ As valrevexCheckBox
    Friend WithEvents InsertErrorP As valrevexCheckBox
    Friend WithEvents ResetAllPRBS As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents SetAllToPRBS As System.Windows.Forms.MenuItem
    Friend WithEvents SetToPRBS As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' TimingModeDrop is a check box, not a drop-down list.
    ''' </summary>
    Friend WithEvents TimingModeDrop As valrevexCheckBox
End Class
