' Declares, as Friend WithEvents fields of the partial class CDAX (derived from UnitBaseControl),
' its combo boxes, headers, check box, integer spin boxes, tab page, labels, four
' valrevexCrossConnect columns and two WinForms ContextMenu objects with their MenuItem entries.
' Because every field is WithEvents, a CDAX method with a matching Handles clause is bound to
' whichever instance the field holds, and assigning a new instance moves those handlers to it.
' Each field stays Nothing until assigned, so code that reads one must run after assignment.
Partial Public Class CDAX
    Inherits UnitBaseControl


    ''' <summary>
    ''' The fields are typed as the library's valrevexComboBox rather than a plain ComboBox, so
    ''' handlers can also bind to events that only that type defines.
    ''' </summary>
    Friend WithEvents SoyR As ValrevexControls.valrevexComboBox
    Friend WithEvents SoyS As ValrevexControls.valrevexComboBox
    ''' <summary>
    ''' The suffixes P to S match the letters of the four port column fields declared below.
    ''' </summary>
    Friend WithEvents ForceP As ValrevexControls.valrevexComboBox
    Friend WithEvents ForceQ As ValrevexControls.valrevexComboBox
    Friend WithEvents ForceR As ValrevexControls.valrevexComboBox
    Friend WithEvents ForceS As ValrevexControls.valrevexComboBox
    ''' <summary>
    ''' WithEvents on these headers costs nothing when no handler names them.
    ''' </summary>
    Friend WithEvents lblSoy As ValrevexControls.valrevexHeader
    Friend WithEvents lblForce As ValrevexControls.valrevexHeader
    Friend WithEvents lblPriority As ValrevexControls.valrevexHeader
    Friend WithEvents CvCntClrAll As ValrevexControls.valrevexCheckBox
    ''' <summary>
    ''' Slot and Shelf use the integer spin box type.
    ''' </summary>
    Friend WithEvents Slot As ValrevexControls.valrevexSpinBoxInt
    Friend WithEvents Shelf As ValrevexControls.valrevexSpinBoxInt
    ''' <summary>
    ''' A TabPage has no visible effect until it is added to a TabControl's TabPages collection.
    ''' </summary>
    Friend WithEvents TabMain As System.Windows.Forms.TabPage
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' The four cross-connect columns are declared in reverse letter order, S down to P;
    ''' declaration order does not set layout.
    ''' </summary>
    Friend WithEvents PortSColumn As valrevexCrossConnect
    Friend WithEvents PortRColumn As valrevexCrossConnect
    Friend WithEvents PortQColumn As valrevexCrossConnect
    Friend WithEvents PortPColumn As valrevexCrossConnect
    ''' <summary>
    ''' cmSlot uses the older System.Windows.Forms.ContextMenu API, whose entries are MenuItem
    ''' objects; the MenuItem fields that follow raise Click through WithEvents.
    ''' </summary>
    Friend WithEvents cmSlot As System.Windows.Forms.ContextMenu
    Friend WithEvents bulkslot1 As System.Windows.Forms.MenuItem
    Friend WithEvents bulkslot2 As System.Windows.Forms.MenuItem
    Friend WithEvents bulkslot3 As System.Windows.Forms.MenuItem
    Friend WithEvents bulkslot4 As System.Windows.Forms.MenuItem
    Friend WithEvents bulkslot5 As System.Windows.Forms.MenuItem
    Friend WithEvents bulkslot6 As System.Windows.Forms.MenuItem
    Friend WithEvents bulkslot7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents bulkslotClear As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A ContextMenu appears only once it is assigned to a control's ContextMenu property or opened
    ''' with Show.
    ''' </summary>
    Friend WithEvents cmPort As System.Windows.Forms.ContextMenu
    Friend WithEvents ClearCh As System.Windows.Forms.MenuItem
    Friend WithEvents ConnectCh As System.Windows.Forms.MenuItem
    Friend WithEvents vc1 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Ch1 to Ch24 are 24 separate fields, so one handler covering all of them must list each in
    ''' its Handles clause or inspect the sender.
    ''' </summary>
    Friend WithEvents Ch1 As System.Windows.Forms.MenuItem
    Friend WithEvents Ch2 As System.Windows.Forms.MenuItem
    Friend WithEvents Ch3 As System.Windows.Forms.MenuItem
    Friend WithEvents Ch4 As System.Windows.Forms.MenuItem
    Friend WithEvents Ch5 As System.Windows.Forms.MenuItem
    Friend WithEvents Ch6 As System.Windows.Forms.MenuItem
    Friend WithEvents Ch7 As System.Windows.Forms.MenuItem
    Friend WithEvents Ch8 As System.Windows.Forms.MenuItem
    Friend WithEvents Ch9 As System.Windows.Forms.MenuItem
    Friend WithEvents Ch10 As System.Windows.Forms.MenuItem
    Friend WithEvents Ch11 As System.Windows.Forms.MenuItem
    Friend WithEvents Ch12 As System.Windows.Forms.MenuItem
    Friend WithEvents Ch13 As System.Windows.Forms.MenuItem
    Friend WithEvents Ch14 As System.Windows.Forms.MenuItem
    Friend WithEvents Ch15 As System.Windows.Forms.MenuItem
    Friend WithEvents Ch16 As System.Windows.Forms.MenuItem
    Friend WithEvents Ch17 As System.Windows.Forms.MenuItem
    Friend WithEvents Ch18 As System.Windows.Forms.MenuItem
    Friend WithEvents Ch19 As System.Windows.Forms.MenuItem
    Friend WithEvents Ch20 As System.Windows.Forms.MenuItem
    Friend WithEvents Ch21 As System.Windows.Forms.MenuItem
    Friend WithEvents Ch22 As System.Windows.Forms.MenuItem
    Friend WithEvents Ch23 As System.Windows.Forms.MenuItem
    Friend WithEvents Ch24 As System.Windows.Forms.MenuItem
    Friend WithEvents HpCh As System.Windows.Forms.MenuItem
    Friend WithEvents hp1 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Chp1 to Chp24 are a second set of 24 separate MenuItem fields, with the same rule for shared
    ''' handlers.
    ''' </summary>
    Friend WithEvents Chp1 As System.Windows.Forms.MenuItem
    Friend WithEvents Chp2 As System.Windows.Forms.MenuItem
    Friend WithEvents Chp3 As System.Windows.Forms.MenuItem
    Friend WithEvents Chp4 As System.Windows.Forms.MenuItem
    Friend WithEvents Chp5 As System.Windows.Forms.MenuItem
    Friend WithEvents Chp6 As System.Windows.Forms.MenuItem
    Friend WithEvents Chp7 As System.Windows.Forms.MenuItem
    Friend WithEvents Chp8 As System.Windows.Forms.MenuItem
    Friend WithEvents Chp9 As System.Windows.Forms.MenuItem
    Friend WithEvents Chp10 As System.Windows.Forms.MenuItem
    Friend WithEvents Chp11 As System.Windows.Forms.MenuItem
    Friend WithEvents Chp12 As System.Windows.Forms.MenuItem
    Friend WithEvents Chp13 As System.Windows.Forms.MenuItem
    Friend WithEvents Chp14 As System.Windows.Forms.MenuItem
    Friend WithEvents Chp15 As System.Windows.Forms.MenuItem
    Friend WithEvents Chp16 As System.Windows.Forms.MenuItem
    Friend WithEvents Chp17 As System.Windows.Forms.MenuItem
    Friend WithEvents Chp18 As System.Windows.Forms.MenuItem
    Friend WithEvents Chp19 As System.Windows.Forms.MenuItem
    Friend WithEvents Chp20 As System.Windows.Forms.MenuItem
    Friend WithEvents Chp21 As System.Windows.Forms.MenuItem
    Friend WithEvents Chp22 As System.Windows.Forms.MenuItem
    Friend WithEvents Chp23 As System.Windows.Forms.MenuItem
    Friend WithEvents Chp24 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' In this menu API a MenuItem draws as a separator only when its Text is "-".
    ''' </summary>
    Friend WithEvents sep1 As System.Windows.Forms.MenuItem
    Friend WithEvents ClearPort As System.Windows.Forms.MenuItem
    Friend WithEvents ConnectPort As System.Windows.Forms.MenuItem
End Class
