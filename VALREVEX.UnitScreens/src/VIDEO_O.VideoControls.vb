' Declares the group boxes, tab pages, spin boxes, combo boxes, check boxes, radio buttons and
' caption headers of a unit screen as WithEvents fields of a partial class derived from
' UnitBaseControl. The Imports let several fields name types such as RadioButtonColored and
' valrevexHeader without a namespace. Each field holds Nothing until a control instance is
' assigned, so a Handles clause on it receives no events before then. Other parts of the partial
' class share these fields.
Imports ValrevexControls
Imports Defs
Imports valrevexObjects
Partial Public Class VIDEO_O

    Inherits UnitBaseControl


#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' Every control here is declared WithEvents, so a handler written with a Handles clause
    ''' follows the field. Assigning a new instance moves the handler to that instance, and
    ''' assigning Nothing detaches it.
    ''' </summary>
    Friend WithEvents grbVideoBitStream As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' FarVNANow and FarVNAboot are integer spin boxes, each captioned by a valrevexHeader whose
    ''' name adds the lbl prefix, so a caption can be found from its value control.
    ''' </summary>
    Friend WithEvents grbVNA As System.Windows.Forms.GroupBox
    Friend WithEvents FarVNANow As ValrevexControls.valrevexSpinBoxInt
    Friend WithEvents FarVNAboot As ValrevexControls.valrevexSpinBoxInt
    Friend WithEvents lblFarVNANow As ValrevexControls.valrevexHeader
    Friend WithEvents lblFarVNAboot As ValrevexControls.valrevexHeader
    ''' <summary>
    ''' Vcxo and UnitTemperature are valrevexLabel rather than spin boxes, so a Handles clause on
    ''' them can bind only to events that valrevexLabel declares.
    ''' </summary>
    Friend WithEvents Vcxo As ValrevexControls.valrevexLabel
    Friend WithEvents UnitTemperature As ValrevexControls.valrevexLabel
    Friend WithEvents lblVcxo As ValrevexControls.valrevexHeader
    Friend WithEvents lblUnitTemperature As ValrevexControls.valrevexHeader
    Friend WithEvents grbBasicSetup As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Pal, Ntsc, VideoIn and VideoOut are four separate RadioButtonColored fields with their own
    ''' events; one handler can cover several of them only by naming each in its Handles clause.
    ''' </summary>
    Friend WithEvents Pal As RadioButtonColored
    Friend WithEvents Ntsc As RadioButtonColored
    Friend WithEvents VideoIn As RadioButtonColored
    Friend WithEvents VideoOut As RadioButtonColored
    Friend WithEvents LocalVNA As ValrevexControls.valrevexSpinBoxInt
    Friend WithEvents lblLocalVNA As ValrevexControls.valrevexHeader
    Friend WithEvents lblCC1Left As ValrevexControls.valrevexHeader
    Friend WithEvents grbVideoOutputs As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These three check boxes use the unqualified valrevexCheckBox, resolved through the Imports,
    ''' while later check boxes spell out ValrevexControls.valrevexCheckBox.
    ''' </summary>
    Friend WithEvents YCEnabled As valrevexCheckBox
    Friend WithEvents ClosedCaptionEnabled As valrevexCheckBox
    Friend WithEvents BNCEnabled As valrevexCheckBox
    ''' <summary>
    ''' lblCC1 and lblCC2 are headers with no value control of the same base name, unlike
    ''' lblCC1Line, lblCC1Left, lblCC2Line and lblCC2Left.
    ''' </summary>
    Friend WithEvents lblCC2 As valrevexHeader
    Friend WithEvents lblCC1 As valrevexHeader
    Friend WithEvents lblCC1Line As valrevexHeader
    Friend WithEvents lblCC2Line As valrevexHeader
    Friend WithEvents lblCC2Left As valrevexHeader
    Friend WithEvents CC2Line As ValrevexControls.valrevexLabel
    Friend WithEvents CC2Left As ValrevexControls.valrevexLabel
    Friend WithEvents CC1Left As ValrevexControls.valrevexLabel
    Friend WithEvents CC1Line As ValrevexControls.valrevexLabel
    ''' <summary>
    ''' Seven valrevexLabel value fields follow. VideoMargin, SignalStatus, VmVport, VmVna and
    ''' PaddleBoard have matching lbl headers just below, while the header for VportBer is declared
    ''' further down as lblVportBer.
    ''' </summary>
    Friend WithEvents grbVport As System.Windows.Forms.GroupBox
    Friend WithEvents VideoMargin As ValrevexControls.valrevexLabel
    Friend WithEvents VportCount As ValrevexControls.valrevexLabel
    Friend WithEvents VportBer As ValrevexControls.valrevexLabel
    Friend WithEvents SignalStatus As ValrevexControls.valrevexLabel
    Friend WithEvents VmVport As ValrevexControls.valrevexLabel
    Friend WithEvents VmVna As ValrevexControls.valrevexLabel
    Friend WithEvents PaddleBoard As ValrevexControls.valrevexLabel
    Friend WithEvents lblVideoMargin As ValrevexControls.valrevexHeader
    Friend WithEvents lblSignalStatus As ValrevexControls.valrevexHeader
    Friend WithEvents lblVmVport As ValrevexControls.valrevexHeader
    Friend WithEvents lblVmVna As ValrevexControls.valrevexHeader
    Friend WithEvents lblPaddleBoard As ValrevexControls.valrevexHeader
    ''' <summary>
    ''' These fields are Friend, so other code in the same assembly can reach the controls
    ''' directly. Renaming or retyping one can break callers outside this class.
    ''' </summary>
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblVportBer As ValrevexControls.valrevexHeader
    Friend WithEvents grbVideoInput As System.Windows.Forms.GroupBox
    Friend WithEvents VideoInputStatus As ValrevexControls.valrevexLabel
    Friend WithEvents lblVideoInputStatus As ValrevexControls.valrevexHeader
    Friend WithEvents VideoInputAlertEnabled As ValrevexControls.valrevexCheckBox
    Friend WithEvents VideoBitRate As ValrevexControls.valrevexLabel
    Friend WithEvents BitstreamAlertEnabled As ValrevexControls.valrevexCheckBox
    ''' <summary>
    ''' FailMode is a combo box captioned by lblFailMode, and its type name is unqualified here,
    ''' unlike the frame-rate combo boxes.
    ''' </summary>
    Friend WithEvents FailMode As valrevexComboBox
    Friend WithEvents lblFailMode As ValrevexControls.valrevexHeader
    ''' <summary>
    ''' ClrCounters and, below, ClrCountersAudio are declared as check boxes, not buttons.
    ''' </summary>
    Friend WithEvents ClrCounters As ValrevexControls.valrevexCheckBox
    Friend WithEvents VideoBitRateStatus As ValrevexControls.valrevexLabel
    ''' <summary>
    ''' tpMB and tpSB are TabPage fields, and a tab page shows only after it is added to a
    ''' TabControl's TabPages collection.
    ''' </summary>
    Friend WithEvents tpMB As System.Windows.Forms.TabPage
    Friend WithEvents tpSB As System.Windows.Forms.TabPage
    Friend WithEvents ClrCountersAudio As ValrevexControls.valrevexCheckBox
    Friend WithEvents AudioBoardStatus As ValrevexControls.valrevexLabel
    Friend WithEvents lblAudioBoardStatus As ValrevexControls.valrevexHeader
    ''' <summary>
    ''' PAL and NTSC each have their own boot and wanted frame-rate combo boxes, so the four
    ''' boxes are separate controls with separate events.
    ''' </summary>
    Friend WithEvents FrameRateBootPAL As ValrevexControls.valrevexComboBox
    Friend WithEvents FrameRateWantedPAL As ValrevexControls.valrevexComboBox
    Friend WithEvents FrameRateBootNTSC As ValrevexControls.valrevexComboBox
    Friend WithEvents FrameRateWantedNTSC As ValrevexControls.valrevexComboBox
    ''' <summary>
    ''' tcMB and tpBasicSetupMB start the MB2-suffixed controls; tpBasicSetupMB is a separate page
    ''' from tpMB.
    ''' </summary>
    Friend WithEvents tcMB As System.Windows.Forms.TabControl
    Friend WithEvents tpBasicSetupMB As System.Windows.Forms.TabPage
    Friend WithEvents grbBasicSetupMB2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' FarVnaMultMB2 and FarVnaNumMB2 are integer spin boxes, FarVportBrdcMB2 and FarVportVnaMB2
    ''' are combo boxes, and each of these four has a matching lbl header; rbVnaMB2 and
    ''' rbBroadcastMB2 are the two radio buttons of this block.
    ''' </summary>
    Friend WithEvents FarVnaMultMB2 As ValrevexControls.valrevexSpinBoxInt
    Friend WithEvents FarVportBrdcMB2 As ValrevexControls.valrevexComboBox
    Friend WithEvents FarVportVnaMB2 As ValrevexControls.valrevexComboBox
    Friend WithEvents FarVnaNumMB2 As ValrevexControls.valrevexSpinBoxInt
    Friend WithEvents rbVnaMB2 As RadioButtonColored
    Friend WithEvents rbBroadcastMB2 As RadioButtonColored
    Friend WithEvents lblFarVnaNumMB2 As ValrevexControls.valrevexHeader
    Friend WithEvents lblFarVnaMultMB2 As ValrevexControls.valrevexHeader
    Friend WithEvents lblFarVportBrdcMB2 As ValrevexControls.valrevexHeader
    Friend WithEvents lblFarVportVnaMB2 As ValrevexControls.valrevexHeader
    ''' <summary>
    ''' InterfaceTypeMB2 is a valrevexHeader, the same type as its caption lblInterfaceTypeMB2, so
    ''' both fields offer the same members.
    ''' </summary>
    Friend WithEvents InterfaceTypeMB2 As ValrevexControls.valrevexHeader
    Friend WithEvents lblInterfaceTypeMB2 As ValrevexControls.valrevexHeader
    Friend WithEvents AddressModeMB2 As ValrevexControls.valrevexComboBox
    Friend WithEvents lblAddressModeMB2 As ValrevexControls.valrevexHeader
    Friend WithEvents grbEchoMB2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' GroupEnabledMB2 is a check box and EchoGroupMB2 an integer spin box captioned by
    ''' lblEchoGroupMB2.
    ''' </summary>
    Friend WithEvents GroupEnabledMB2 As ValrevexControls.valrevexCheckBox
    Friend WithEvents EchoGroupMB2 As ValrevexControls.valrevexSpinBoxInt
    Friend WithEvents lblEchoGroupMB2 As ValrevexControls.valrevexHeader
#End Region

End Class
