' Declares the controls of an E1 screen built on UnitBaseControl. They form a location group with
' rack, shelf and slot spin boxes, a monitor group that shows unit status, and rows of per-port
' controls repeated for the suffixes P, Q, R and S. Each field is Friend WithEvents, so code in
' the same assembly can reach it, and methods of the class can attach to its events through
' Handles clauses. No control is created here, so each field is Nothing until something assigns
' it.
Imports VALREVEX


Partial Public Class E1
  Inherits UnitBaseControl

  ''' <summary>
  ''' Receive-side bytes are shown in labels, one for each port suffix, so the user cannot edit
  ''' them.
  ''' </summary>
  Friend WithEvents RcvByteS As valrevexLabel
  Friend WithEvents RcvByteR As valrevexLabel
  Friend WithEvents RcvByteQ As valrevexLabel
  Friend WithEvents RcvByteP As valrevexLabel
  ''' <summary>
  ''' Transmit bytes use enable combos, one for each port suffix.
  ''' </summary>
  Friend WithEvents XmtByteP As valrevexEnableCombo
  Friend WithEvents XmtByteS As valrevexEnableCombo
  Friend WithEvents XmtByteR As valrevexEnableCombo
  Friend WithEvents XmtByteQ As valrevexEnableCombo
  ''' <summary>
  ''' Rack, Shelf and Slot take whole numbers through spin boxes, and lblRack, lblShelf and lblSlot
  ''' are their headers.
  ''' </summary>
  Friend WithEvents grbLocation As System.Windows.Forms.GroupBox
  Friend WithEvents lblSlot As valrevexHeader
  Friend WithEvents lblShelf As valrevexHeader
  Friend WithEvents lblRack As valrevexHeader
  Friend WithEvents Shelf As valrevexSpinBoxInt
  Friend WithEvents Rack As valrevexSpinBoxInt
  Friend WithEvents grbMonitor As System.Windows.Forms.GroupBox
  Friend WithEvents lblUnitStatus As valrevexHeader
  Friend WithEvents UnitStatus As valrevexLabel
  ''' <summary>
  ''' rstBerAll is a single check box, not one for each port.
  ''' </summary>
  Friend WithEvents rstBerAll As valrevexCheckBox
  Friend WithEvents Slot As valrevexSpinBoxInt
  ''' <summary>
  ''' Each RcvTest check box pairs with the RcvByte label that has the same suffix.
  ''' </summary>
  Friend WithEvents RcvTestS As valrevexCheckBox
  Friend WithEvents RcvTestP As valrevexCheckBox
  Friend WithEvents RcvTestQ As valrevexCheckBox
  Friend WithEvents RcvTestR As valrevexCheckBox
  Friend WithEvents grbInputMonitor As System.Windows.Forms.GroupBox
  ''' <summary>
  ''' Label1 through Label8 are plain Windows Forms labels rather than the library's header type.
  ''' </summary>
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents grbE1Test As System.Windows.Forms.GroupBox
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents Label6 As System.Windows.Forms.Label
  Friend WithEvents Label7 As System.Windows.Forms.Label
  Friend WithEvents Label8 As System.Windows.Forms.Label
  ''' <summary>
  ''' E1Force and Loopback are combo boxes for each port, and each column is headed by its
  ''' valrevexHeader.
  ''' </summary>
  Friend WithEvents E1ForceP As valrevexComboBox
  Friend WithEvents LoopbackP As valrevexComboBox
  Friend WithEvents E1ForceQ As valrevexComboBox
  Friend WithEvents LoopbackQ As valrevexComboBox
  Friend WithEvents E1ForceR As valrevexComboBox
  Friend WithEvents LoopbackR As valrevexComboBox
  Friend WithEvents E1ForceS As valrevexComboBox
  Friend WithEvents lblE1Force As valrevexHeader
  Friend WithEvents LoopbackS As valrevexComboBox
  Friend WithEvents lblLoopback As valrevexHeader
  ''' <summary>
  ''' PrbsAnal and PrbsGen are combo boxes, while PrbsStatus shows the state of the matching port as
  ''' a label.
  ''' </summary>
  Friend WithEvents PrbsAnalP As valrevexComboBox
  Friend WithEvents PrbsAnalQ As valrevexComboBox
  Friend WithEvents PrbsAnalR As valrevexComboBox
  Friend WithEvents PrbsAnalS As valrevexComboBox
  Friend WithEvents lblPrbsAnal As valrevexHeader
  Friend WithEvents PrbsStatusP As valrevexLabel
  Friend WithEvents PrbsStatusQ As valrevexLabel
  Friend WithEvents PrbsStatusR As valrevexLabel
  Friend WithEvents PrbsStatusS As valrevexLabel
  Friend WithEvents lblPrbsStatus As valrevexHeader
  Friend WithEvents PrbsGenP As valrevexComboBox
  Friend WithEvents PrbsGenQ As valrevexComboBox
  Friend WithEvents PrbsGenR As valrevexComboBox
  Friend WithEvents PrbsGenS As valrevexComboBox
  Friend WithEvents lblPrbsGen As valrevexHeader
  Friend WithEvents grbE1Setup As System.Windows.Forms.GroupBox
  Friend WithEvents E1AlmEnableP As valrevexComboBox
  Friend WithEvents E1AlmEnableQ As valrevexComboBox
  Friend WithEvents E1AlmEnableR As valrevexComboBox
  Friend WithEvents E1AlmEnableS As valrevexComboBox
  Friend WithEvents lblE1AlmEnable As valrevexHeader
  ''' <summary>
  ''' Each port has a Bpv count label and a clear check box. clrBpvR and clrBpvS use a lowercase
  ''' prefix, and clrBpvAll belongs to no single port.
  ''' </summary>
  Friend WithEvents ClrBpvP As valrevexCheckBox
  Friend WithEvents BpvP As valrevexLabel
  Friend WithEvents E1StatusP As valrevexLabel
  Friend WithEvents ClrBpvQ As valrevexCheckBox
  Friend WithEvents BpvQ As valrevexLabel
  Friend WithEvents E1StatusQ As valrevexLabel
  Friend WithEvents clrBpvR As valrevexCheckBox
  Friend WithEvents BpvR As valrevexLabel
  Friend WithEvents E1StatusR As valrevexLabel
  Friend WithEvents clrBpvAll As valrevexCheckBox
  Friend WithEvents clrBpvS As valrevexCheckBox
  Friend WithEvents BpvS As valrevexLabel
  Friend WithEvents E1StatusS As valrevexLabel
  Friend WithEvents lblBpvCount As valrevexHeader
  Friend WithEvents lblE1Status As valrevexHeader
  Friend WithEvents lblNoAssigned As System.Windows.Forms.Label
  ''' <summary>
  ''' SlotP to SlotS are combo boxes, separate from the Slot spin box in the location group.
  ''' </summary>
  Friend WithEvents SlotS As valrevexComboBox
  Friend WithEvents SlotR As valrevexComboBox
  Friend WithEvents SlotQ As valrevexComboBox
  Friend WithEvents SlotP As valrevexComboBox

  ''' <summary>
  ''' JvtDataTable is also declared WithEvents, so its events can be handled in the same way as
  ''' those of the controls.
  ''' </summary>
  Friend WithEvents JvtDataTable As valrevexTtuData
End Class
