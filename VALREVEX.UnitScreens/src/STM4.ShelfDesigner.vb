' Declares the child controls of the partial STM4 control. The value labels are arranged in rows
' for STS 1 to 4, plus section, line and bypass rows. Combo boxes set loopback and forced AIS for
' each STS, spin boxes hold two optic level thresholds, and a context menu holds five items. Every
' field is WithEvents, so a Handles clause on one of them follows the field when a new instance is
' assigned to it. Until an instance is assigned the fields hold Nothing, so code that touches them
' must run after that.
Imports Valrevex.Controls
Partial Public Class STM4
	Inherits UnitBaseControl
	''' <summary>
	''' Friend rather than Private lets any code in the same assembly read and set these controls
	''' directly.
	''' </summary>
	Friend WithEvents TraceWanted As valrevexTextBox
	Friend WithEvents lblTraceWanted As valrevexHeader
	Friend WithEvents Sts3 As valrevexLabel
	Friend WithEvents Sts2 As valrevexLabel
	Friend WithEvents Sts1 As valrevexLabel
	Friend WithEvents StsLine As valrevexLabel
	Friend WithEvents StsSection As valrevexLabel
	''' <summary>
	''' The fail and alarm thresholds are separate spin boxes with no link declared between them.
	''' </summary>
	Friend WithEvents OpticLevelFailAt As valrevexSpinBoxText
	Friend WithEvents OpticLevelAlarmAt As valrevexSpinBoxText
	''' <summary>
	''' Each STS row repeats one column set: BER and CV for P and Pfe here, with ES and SES declared
	''' further down. Renaming a column in one row means matching it in the others.
	''' </summary>
	Friend WithEvents CvPfe3 As valrevexLabel
	Friend WithEvents BerPfe3 As valrevexLabel
	Friend WithEvents CvP3 As valrevexLabel
	Friend WithEvents BerP3 As valrevexLabel
	Friend WithEvents CvPfe2 As valrevexLabel
	Friend WithEvents BerPfe2 As valrevexLabel
	Friend WithEvents CvP2 As valrevexLabel
	Friend WithEvents BerP2 As valrevexLabel
	Friend WithEvents CvPfe1 As valrevexLabel
	Friend WithEvents BerPfe1 As valrevexLabel
	Friend WithEvents CvP1 As valrevexLabel
	Friend WithEvents BerP1 As valrevexLabel
	Friend WithEvents lblSTS1 As System.Windows.Forms.Label
	Friend WithEvents grbTest As System.Windows.Forms.GroupBox
    Friend WithEvents grbSetup As System.Windows.Forms.GroupBox
    Friend WithEvents lblForceAis As valrevexHeader
    Friend WithEvents OpMode As valrevexComboBox
    Friend WithEvents lblOpMode As valrevexHeader
    Friend WithEvents Sts3Stat As valrevexLabel
    Friend WithEvents Sts2Stat As valrevexLabel
    Friend WithEvents Sts1Stat As valrevexLabel
    ''' <summary>
    ''' Each STS gets its own Loopback and ForceAis combo box rather than an array entry, so code
    ''' covering all rows must name every field.
    ''' </summary>
    Friend WithEvents Sts3ForceAis As valrevexComboBox
    Friend WithEvents Sts3Loopback As valrevexComboBox
    Friend WithEvents Sts2ForceAis As valrevexComboBox
    Friend WithEvents Sts2Loopback As valrevexComboBox
    Friend WithEvents Sts1ForceAis As valrevexComboBox
    Friend WithEvents Sts1Loopback As valrevexComboBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents lblNearEnd As System.Windows.Forms.Label
	Friend WithEvents lblFCv As System.Windows.Forms.Label
	Friend WithEvents lblFBer As System.Windows.Forms.Label
	Friend WithEvents lblLine As System.Windows.Forms.Label
	Friend WithEvents lblSection As System.Windows.Forms.Label
    Friend WithEvents lblFarEnd As System.Windows.Forms.Label
    Friend WithEvents lblEs As System.Windows.Forms.Label
    Friend WithEvents lblSes As System.Windows.Forms.Label
    Friend WithEvents lblCV As System.Windows.Forms.Label
    Friend WithEvents lblBer As System.Windows.Forms.Label
    Friend WithEvents lblSts3 As System.Windows.Forms.Label
    Friend WithEvents lblSts2 As System.Windows.Forms.Label
    Friend WithEvents BerLfeL As valrevexLabel
    Friend WithEvents SesP3 As valrevexLabel
    Friend WithEvents EsP3 As valrevexLabel
    Friend WithEvents SesP2 As valrevexLabel
    Friend WithEvents EsP2 As valrevexLabel
    Friend WithEvents SesP1 As valrevexLabel
    Friend WithEvents EsP1 As valrevexLabel
    ''' <summary>
    ''' CvLfeS and BerLfeS are plain WinForms Labels, while CvLfeL and BerLfeL are valrevexLabel.
    ''' Members that belong only to valrevexLabel are therefore unavailable on the S pair.
    ''' </summary>
    Friend WithEvents CvLfeS As System.Windows.Forms.Label
    Friend WithEvents lblB3BerThreshold As valrevexHeader
    Friend WithEvents BerLfeS As System.Windows.Forms.Label
    Friend WithEvents clrHist As valrevexCheckBox
    Friend WithEvents CvLfeL As valrevexLabel
    Friend WithEvents lblXmtLvl As valrevexHeader
    Friend WithEvents BerPt As valrevexLabel
    Friend WithEvents StsBypass As valrevexLabel
    Friend WithEvents lblStsBypass As System.Windows.Forms.Label
    Friend WithEvents CvPt As valrevexLabel
    ''' <summary>
    ''' The STS 4 row is declared after the Pt and bypass labels, so declaration order does not
    ''' follow row order.
    ''' </summary>
    Friend WithEvents Sts4 As valrevexLabel
    Friend WithEvents SesP4 As valrevexLabel
    Friend WithEvents EsP4 As valrevexLabel
    Friend WithEvents CvPfe4 As valrevexLabel
    Friend WithEvents BerPfe4 As valrevexLabel
    Friend WithEvents CvP4 As valrevexLabel
    Friend WithEvents BerP4 As valrevexLabel
    Friend WithEvents lblSts4 As System.Windows.Forms.Label
    Friend WithEvents Sts4Stat As valrevexLabel
    Friend WithEvents Sts4ForceAis As valrevexComboBox
    Friend WithEvents Sts4Loopback As valrevexComboBox
    Friend WithEvents lblPortX As System.Windows.Forms.Label
    Friend WithEvents lblCbwB As System.Windows.Forms.Label
    Friend WithEvents lblCbwA As System.Windows.Forms.Label
    ''' <summary>
    ''' Only lblCbwA and lblCbwB have matching CbwStatus value labels. lblCbwC to lblCbwE have none.
    ''' </summary>
    Friend WithEvents CbwStatusB As valrevexLabel
    Friend WithEvents CbwStatusA As valrevexLabel
    Friend WithEvents TabTsi As System.Windows.Forms.TabPage
    Friend WithEvents lblCbwC As Label
    Friend WithEvents lblCbwD As Label
    Friend WithEvents lblCbwE As Label
    Friend WithEvents BypassStatus As valrevexComboBox
    Friend WithEvents lblBypassStatus As valrevexHeader
    Friend WithEvents TopTemp As valrevexLabel
    Friend WithEvents lblTopTemp As valrevexHeader
    ''' <summary>
    ''' The five MenuItem fields are WithEvents, so the Click of each item can be handled on its
    ''' own.
    ''' </summary>
    Friend WithEvents cmNms As ContextMenu
    Friend WithEvents nmsSoh As MenuItem
    Friend WithEvents nmsVc4 As MenuItem
    Friend WithEvents nmsTu12 As MenuItem
    Friend WithEvents nmsVc41 As MenuItem
    Friend WithEvents nmsVc42 As MenuItem
End Class
