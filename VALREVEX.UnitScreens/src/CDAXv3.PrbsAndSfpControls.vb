' Declares the controls and menu items the partial class CDAXv3 uses for PRBS tests, alert
' enables, error insertion, T1 status and SFP readouts, as Friend WithEvents fields on a class
' that inherits UnitBaseControl. Because each field is WithEvents, methods in any part of this
' partial class can bind to its events with Handles clauses, and assigning a new object to a field
' moves those bindings to it. Only references are declared here, so each field stays Nothing until
' some code assigns it.
Imports ValrevexControls
Imports valrevexObjects

Partial Public Class CDAXv3
    Inherits UnitBaseControl

    ''' <summary>
    ''' Many controls come in sets of four that share a stem and end in P, Q, R or S, so a change to
    ''' one member of a set usually needs the same change to its three siblings.
    ''' </summary>
    Friend WithEvents AlertEnableR As valrevexComboBox
    Friend WithEvents AlertEnableS As valrevexComboBox
    Friend WithEvents AlertEnableQ As valrevexComboBox
    Friend WithEvents AlertEnableP As valrevexComboBox
    Friend WithEvents BpvR As valrevexLabel
    Friend WithEvents BpvS As valrevexLabel
    Friend WithEvents ClearCounts As valrevexCheckBox
    Friend WithEvents ClearXConnect As valrevexCheckBox
    ''' <summary>
    ''' These menu items are plain System.Windows.Forms.MenuItem objects, not valrevex controls, so
    ''' their Click events come straight from Windows Forms.
    ''' </summary>
    Friend WithEvents EndPtmPortPChA As System.Windows.Forms.MenuItem
    Friend WithEvents EndPtmPortQChA As System.Windows.Forms.MenuItem
    Friend WithEvents EndPtmPortPChB As System.Windows.Forms.MenuItem
    Friend WithEvents EndPtmPortQChB As System.Windows.Forms.MenuItem
    Friend WithEvents HpPtmChA As System.Windows.Forms.MenuItem
    Friend WithEvents HpPtmChB As System.Windows.Forms.MenuItem
    Friend WithEvents InsertErrorR As valrevexCheckBox
    Friend WithEvents InsertErrorS As valrevexCheckBox
    Friend WithEvents InsertErrorQ As valrevexCheckBox
    Friend WithEvents InsertErrorP As valrevexCheckBox
    ''' <summary>
    ''' The name is spelled MenuClearedSeperator, and any Handles clause or reference must use that
    ''' exact spelling.
    ''' </summary>
    Friend WithEvents MenuClearedSeperator As System.Windows.Forms.MenuItem
    Friend WithEvents PortPChBCh1 As System.Windows.Forms.MenuItem
    Friend WithEvents PortPChACh1 As System.Windows.Forms.MenuItem
    Friend WithEvents PortQChBCh1 As System.Windows.Forms.MenuItem
    Friend WithEvents PortQChACh1 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Fields typed valrevexHeader carry the lbl prefix, while the values they head use
    ''' valrevexLabel, valrevexComboBox or valrevexCheckBox.
    ''' </summary>
    Friend WithEvents lblAlertEnable As valrevexHeader
    Friend WithEvents lblBpv As valrevexHeader
    Friend WithEvents lblPRBSCount As valrevexHeader
    Friend WithEvents lblPRBSPattern As valrevexHeader
    Friend WithEvents lblPRBSTest As valrevexHeader
    Friend WithEvents lblSfpCodeP As valrevexHeader
    Friend WithEvents lblSfpConnectorP As valrevexHeader
    Friend WithEvents lblSfpDistanceP As valrevexHeader
    Friend WithEvents lblSfpFiberP As valrevexHeader
    Friend WithEvents lblSfpLaserCurrentP As valrevexHeader
    Friend WithEvents lblSfpOpticRcvLevelP As valrevexHeader
    Friend WithEvents lblSfpOpticSigStatusP As valrevexHeader
    Friend WithEvents lblSfpOpticXmtLevelP As valrevexHeader
    ''' <summary>
    ''' Visual Basic names ignore case, so lblsfpTemperatureP is the same identifier as
    ''' lblSfpTemperatureP; no second field may differ from it only in case.
    ''' </summary>
    Friend WithEvents lblsfpTemperatureP As valrevexHeader
    Friend WithEvents lblSfpVendorNameP As valrevexHeader
    Friend WithEvents lblSfpVendorPartNumP As valrevexHeader
    Friend WithEvents lblSfpWavelengthP As valrevexHeader
    Friend WithEvents lblT1Status As valrevexHeader
    Friend WithEvents PRBSCountP As valrevexLabel
    Friend WithEvents PRBSCountQ As valrevexLabel
    Friend WithEvents PRBSCountR As valrevexLabel
    Friend WithEvents PRBSCountS As valrevexLabel
    Friend WithEvents PRBSPatternP As valrevexComboBox
    Friend WithEvents PRBSPatternQ As valrevexComboBox
    Friend WithEvents PRBSPatternR As valrevexComboBox
    Friend WithEvents PRBSPatternS As valrevexComboBox
    Friend WithEvents PRBSTestP As valrevexComboBox
    Friend WithEvents PRBSTestQ As valrevexComboBox
    Friend WithEvents PRBSTestR As valrevexComboBox
    Friend WithEvents PRBSTestS As valrevexComboBox
    Friend WithEvents PtmSiteChA As System.Windows.Forms.MenuItem
    Friend WithEvents PtmSiteChB As System.Windows.Forms.MenuItem
    Friend WithEvents ResetAllCleared As System.Windows.Forms.MenuItem
    Friend WithEvents ResetAllPRBS As System.Windows.Forms.MenuItem
    Friend WithEvents SetAllToCleared As System.Windows.Forms.MenuItem
    Friend WithEvents SetAllToPRBS As System.Windows.Forms.MenuItem
    Friend WithEvents SetToPRBS As System.Windows.Forms.MenuItem
    Friend WithEvents T1StatusP As valrevexLabel
    Friend WithEvents T1StatusQ As valrevexLabel
    Friend WithEvents T1StatusR As valrevexLabel
    Friend WithEvents T1StatusS As valrevexLabel
    ''' <summary>
    ''' The SFP tab page is the only TabPage declared here.
    ''' </summary>
    Friend WithEvents TabSfp As System.Windows.Forms.TabPage
    ''' <summary>
    ''' SFP status has a header and a value for both P and Q, while most other SFP fields exist only
    ''' for P.
    ''' </summary>
    Friend WithEvents SFPStatusP As valrevexLabel
    Friend WithEvents lblSFPStatusP As valrevexHeader
    Friend WithEvents SFPStatusQ As valrevexLabel
    Friend WithEvents lblSFPStatusQ As valrevexHeader
    Friend WithEvents SfpCodeP As valrevexLabel
    Friend WithEvents SfpWavelengthP As valrevexLabel
    Friend WithEvents lblSfpCodeQ As valrevexHeader
    Friend WithEvents TimingModeDrop As valrevexCheckBox
    Friend WithEvents PtmSiteChACh1 As System.Windows.Forms.MenuItem
    Friend WithEvents PtmSiteChBCh1 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Written with a lowercase s, sfpWavelengthQ still names a separate field from SfpWavelengthP,
    ''' because the suffix differs.
    ''' </summary>
    Friend WithEvents sfpWavelengthQ As valrevexLabel
    Friend WithEvents SfpConnectorP As valrevexLabel
    Friend WithEvents SfpDistanceP As valrevexLabel
    Friend WithEvents SfpFiberP As valrevexLabel
    Friend WithEvents SfpTemperatureP As valrevexLabel
    Friend WithEvents SfpLaserCurrentP As valrevexLabel
    Friend WithEvents SfpOpticRcvLevelP As valrevexLabel
    Friend WithEvents SfpOpticSigStatusP As valrevexLabel
    Friend WithEvents SfpOpticXmtLevelP As valrevexLabel
    ''' <summary>
    ''' SfpVendorRevisionP has no matching lbl header field among these declarations, unlike
    ''' SfpVendorNameP and SfpVendorPartNumP.
    ''' </summary>
    Friend WithEvents SfpVendorRevisionP As valrevexLabel
    Friend WithEvents SfpVendorPartNumP As valrevexLabel
    Friend WithEvents SfpVendorNameP As valrevexLabel
    ''' <summary>
    ''' SfpCodeQ pairs with the lblSfpCodeQ header declared above.
    ''' </summary>
    Friend WithEvents SfpCodeQ As valrevexLabel

End Class
