' Declares the WithEvents control fields for _4WVF28: a port TabControl with four port pages and a
' firmware page, plus suffix-1 combo boxes, headers, status labels and group boxes for channel,
' PCM code, signalling type and hook patterns.
#Region " Imports "

Imports Microsoft.Win32

Imports ValrevexControls
Imports Defs
Imports valrevexObjects

#End Region


#Region " _4WVF28 "

Partial Public Class _4WVF28
  Inherits UnitBaseControl

#Region " Properties "

  ''' <summary>
  ''' WithEvents lets any part of this partial class handle these controls' events through Handles
  ''' clauses; declared without New, each field stays Nothing until assigned.
  ''' </summary>
  Friend WithEvents OffHookPattern1 As valrevexComboBox
    Friend WithEvents OnHookPattern1 As valrevexComboBox

  Friend WithEvents lblOffHookPattern1 As valrevexHeader
  Friend WithEvents lblOnHookPattern1 As valrevexHeader


  Friend WithEvents SignallingType1 As valrevexComboBox
  Friend WithEvents lblSignallingType1 As valrevexHeader


  Friend WithEvents grbSignallingMonitor1 As System.Windows.Forms.GroupBox
  Friend WithEvents E_Status1 As ValrevexControls.valrevexLabel
  Friend WithEvents M_Status1 As ValrevexControls.valrevexLabel
  Friend WithEvents lblM_Status1 As valrevexHeader
  Friend WithEvents lblE_Status1 As valrevexHeader
  Friend WithEvents grbChannelSetup1 As System.Windows.Forms.GroupBox

  Friend WithEvents PCMcode1 As ValrevexControls.valrevexComboBox
  Friend WithEvents lblPCMcode1 As valrevexHeader

  Friend WithEvents Channel1 As ValrevexControls.valrevexComboBox
  Friend WithEvents lblChannel1 As valrevexHeader
  ''' <summary>
  ''' A TabPage appears only after it is added to PortsTabControl.TabPages.
  ''' </summary>
  Friend WithEvents PortsTabControl As System.Windows.Forms.TabControl
  Friend WithEvents tabPort1 As System.Windows.Forms.TabPage
  Friend WithEvents tabPort2 As System.Windows.Forms.TabPage
  Friend WithEvents tabPort3 As System.Windows.Forms.TabPage
  Friend WithEvents tabPort4 As System.Windows.Forms.TabPage
  Friend WithEvents tabFirmware As System.Windows.Forms.TabPage
#End Region

End Class

#End Region
