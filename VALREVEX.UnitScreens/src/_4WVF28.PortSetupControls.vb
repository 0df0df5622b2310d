' Declares, for the partial class _4WVF28 built on UnitBaseControl, the WithEvents control fields
' behind the per-port setup panels, one set per port numbered 3, 4 and 1 by a trailing digit. Each
' set is split into GroupBox fields (circuit address, VF setup, signalling monitor, signal setup,
' channel setup, test setup), and nearly every value control is paired with a valrevexHeader field
' named lbl plus the same name. Because the fields are WithEvents, any Handles clause in this
' class binds to whatever instance the field holds, and assigning a new instance moves those
' handlers to it. The fields are Friend, so code anywhere in the assembly can read and replace
' them.
#Region "Imports"

Imports System
Imports Microsoft.VisualBasic
Imports System.Windows.Forms
Imports VALREVEX.Controls
Imports VALREVEX.Defs

#End Region

Partial Public Class _4WVF28
    Inherits UnitBaseControl

    ''' <summary>
    ''' Port 3's status values are valrevexLabel fields rather than input controls, so this group
    ''' only displays state; the header fields below give their captions.
    ''' </summary>
    Friend WithEvents E_Status3 As valrevexLabel
    Friend WithEvents M_Status3 As valrevexLabel
    Friend WithEvents lblM_Status3 As valrevexHeader
    Friend WithEvents lblE_Status3 As valrevexHeader
    Friend WithEvents grbSignalSetup3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The hook patterns and signalling type for port 3 are all valrevexComboBox fields, so each is
    ''' chosen from a list instead of typed.
    ''' </summary>
    Friend WithEvents OffHookPattern3 As valrevexComboBox
    Friend WithEvents lblOffHookPattern3 As valrevexHeader
    Friend WithEvents OnHookPattern3 As valrevexComboBox
    Friend WithEvents lblOnHookPattern3 As valrevexHeader
    Friend WithEvents SignallingType3 As valrevexComboBox
    Friend WithEvents lblSignallingType3 As valrevexHeader
    Friend WithEvents grbChannelSetup3 As System.Windows.Forms.GroupBox
    Friend WithEvents PCMcode3 As valrevexComboBox
    Friend WithEvents lblPCMcode3 As valrevexHeader
    Friend WithEvents Channel3 As valrevexComboBox
    Friend WithEvents lblChannel3 As valrevexHeader
    ''' <summary>
    ''' The test-setup group repeats for every port with the same four combo boxes, differing only
    ''' in the trailing digit.
    ''' </summary>
    Friend WithEvents grbTestSetup3 As System.Windows.Forms.GroupBox
    Friend WithEvents cb1kHz0dBmTone3 As valrevexComboBox
    Friend WithEvents lbl1kHz0dBmTone3 As valrevexHeader
    Friend WithEvents Loopback3 As valrevexComboBox
    Friend WithEvents lblLoopback3 As valrevexHeader
    Friend WithEvents XmtSigTestMode3 As valrevexComboBox
    Friend WithEvents lblXmtSigTestMode3 As valrevexHeader
    Friend WithEvents RcvSigTestMode3 As valrevexComboBox
    Friend WithEvents lblRcvSigTestMode3 As valrevexHeader
    Friend WithEvents grbCircuitAddress4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Addressable4 is a check box, while the transmit and expected addresses are integer spin
    ''' boxes and the received address is a display label.
    ''' </summary>
    Friend WithEvents Addressable4 As valrevexCheckBox
    Friend WithEvents XmtAddress4 As valrevexSpinBoxInt
    Friend WithEvents lblXmtAddress4 As valrevexHeader
    Friend WithEvents RcvAddress4 As valrevexLabel
    Friend WithEvents ExpAddress4 As valrevexSpinBoxInt
    Friend WithEvents lblExpAddress4 As valrevexHeader
    Friend WithEvents lblRcvAddress4 As valrevexHeader
    Friend WithEvents grbVFSetup4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Levels use the decimal spin box type, unlike the integer spin boxes for addresses, so they
    ''' can hold fractional values.
    ''' </summary>
    Friend WithEvents RcvLevel4 As valrevexSpinBoxDec
    Friend WithEvents XmtLevel4 As valrevexSpinBoxDec
    Friend WithEvents lblRcvLevel4 As valrevexHeader
    Friend WithEvents lblXmtLevel4 As valrevexHeader
    ''' <summary>
    ''' Port 4's monitor mirrors port 3's, with E and M status labels and matching headers.
    ''' </summary>
    Friend WithEvents grbSignallingMonitor4 As System.Windows.Forms.GroupBox
    Friend WithEvents E_Status4 As valrevexLabel
    Friend WithEvents M_Status4 As valrevexLabel
    Friend WithEvents lblM_Status4 As valrevexHeader
    Friend WithEvents lblE_Status4 As valrevexHeader
    Friend WithEvents grbSignalSetup4 As System.Windows.Forms.GroupBox
    Friend WithEvents OffHookPattern4 As valrevexComboBox
    Friend WithEvents lblOffHookPattern4 As valrevexHeader
    Friend WithEvents OnHookPattern4 As valrevexComboBox
    Friend WithEvents lblOnHookPattern4 As valrevexHeader
    Friend WithEvents SignallingType4 As valrevexComboBox
    Friend WithEvents lblSignallingType4 As valrevexHeader
    Friend WithEvents grbChannelSetup4 As System.Windows.Forms.GroupBox
    Friend WithEvents PCMcode4 As valrevexComboBox
    Friend WithEvents lblPCMcode4 As valrevexHeader
    Friend WithEvents Channel4 As valrevexComboBox
    Friend WithEvents lblChannel4 As valrevexHeader
    Friend WithEvents grbTestSetup4 As System.Windows.Forms.GroupBox
    Friend WithEvents cb1kHz0dBmTone4 As valrevexComboBox
    Friend WithEvents lbl1kHz0dBmTone4 As valrevexHeader
    Friend WithEvents Loopback4 As valrevexComboBox
    Friend WithEvents lblLoopback4 As valrevexHeader
    Friend WithEvents XmtSigTestMode4 As valrevexComboBox
    Friend WithEvents lblXmtSigTestMode4 As valrevexHeader
    Friend WithEvents RcvSigTestMode4 As valrevexComboBox
    Friend WithEvents lblRcvSigTestMode4 As valrevexHeader
    ''' <summary>
    ''' The port-1 fields are declared in the order circuit address, test setup, VF setup, then
    ''' signal setup, unlike the ordering used for ports 3 and 4.
    ''' </summary>
    Friend WithEvents grbCircuitAddress1 As System.Windows.Forms.GroupBox
    Friend WithEvents Addressable1 As valrevexCheckBox
    Friend WithEvents XmtAddress1 As valrevexSpinBoxInt
    Friend WithEvents lblXmtAddress1 As valrevexHeader
    Friend WithEvents RcvAddress1 As valrevexLabel
    Friend WithEvents ExpAddress1 As valrevexSpinBoxInt
    Friend WithEvents lblExpAddress1 As valrevexHeader
    Friend WithEvents lblRcvAddress1 As valrevexHeader
    Friend WithEvents grbTestSetup1 As System.Windows.Forms.GroupBox
    Friend WithEvents cb1kHz0dBmTone1 As valrevexComboBox
    Friend WithEvents lbl1kHz0dBmTone1 As valrevexHeader
    Friend WithEvents Loopback1 As valrevexComboBox
    Friend WithEvents lblLoopback1 As valrevexHeader
    Friend WithEvents XmtSigTestMode1 As valrevexComboBox
    Friend WithEvents lblXmtSigTestMode1 As valrevexHeader
    Friend WithEvents RcvSigTestMode1 As valrevexComboBox
    Friend WithEvents lblRcvSigTestMode1 As valrevexHeader
    Friend WithEvents grbVFSetup1 As System.Windows.Forms.GroupBox
    Friend WithEvents RcvLevel1 As valrevexSpinBoxDec
    Friend WithEvents XmtLevel1 As valrevexSpinBoxDec
    Friend WithEvents lblRcvLevel1 As valrevexHeader
    Friend WithEvents lblXmtLevel1 As valrevexHeader
    Friend WithEvents grbSignalSetup1 As System.Windows.Forms.GroupBox
End Class
