' JifE1 extends UnitBaseControl and declares, as Friend WithEvents fields, the labels, headers,
' combo boxes, check boxes and group boxes that make up this screen. Because the class is Partial,
' these fields join any other Partial declarations of JifE1 into one class. Any event handler in
' that class that uses a Handles clause on one of these fields is wired to whichever control
' object the field holds at the time. Every field starts as Nothing, so the controls must be
' created and assigned before any code reads or changes them.
Partial Public Class JifE1
    Inherits valrevexControls.UnitBaseControl
    ''' <summary>
    ''' VtStatus1 to VtStatus7 are a numbered set of seven labels, matched in count by XmtByte1 to
    ''' XmtByte7 and RcvByte1 to RcvByte7. Code that walks all three sets by index has to stay
    ''' within 1 to 7.
    ''' </summary>
    Friend WithEvents VtStatus1 As valrevexControls.valrevexLabel
    Friend WithEvents VtStatus2 As valrevexControls.valrevexLabel
    Friend WithEvents VtStatus3 As valrevexControls.valrevexLabel
    Friend WithEvents VtStatus4 As valrevexControls.valrevexLabel
    Friend WithEvents VtStatus5 As valrevexControls.valrevexLabel
    Friend WithEvents VtStatus6 As valrevexControls.valrevexLabel
    Friend WithEvents VtStatus7 As valrevexControls.valrevexLabel
    ''' <summary>
    ''' These are the only enable-combo controls in the class. Assigning a new control to one of
    ''' these WithEvents fields detaches its Handles-clause handlers from the old control and
    ''' attaches them to the new one. Assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents XmtByte1 As valrevexControls.valrevexEnableCombo
    Friend WithEvents XmtByte2 As valrevexControls.valrevexEnableCombo
    Friend WithEvents XmtByte3 As valrevexControls.valrevexEnableCombo
    Friend WithEvents XmtByte4 As valrevexControls.valrevexEnableCombo
    Friend WithEvents XmtByte5 As valrevexControls.valrevexEnableCombo
    Friend WithEvents XmtByte6 As valrevexControls.valrevexEnableCombo
    Friend WithEvents XmtByte7 As valrevexControls.valrevexEnableCombo
    Friend WithEvents RcvByte1 As valrevexControls.valrevexLabel
    Friend WithEvents RcvByte2 As valrevexControls.valrevexLabel
    Friend WithEvents RcvByte3 As valrevexControls.valrevexLabel
    Friend WithEvents RcvByte4 As valrevexControls.valrevexLabel
    Friend WithEvents RcvByte5 As valrevexControls.valrevexLabel
    Friend WithEvents RcvByte6 As valrevexControls.valrevexLabel
    Friend WithEvents RcvByte7 As valrevexControls.valrevexLabel
    Friend WithEvents lblLCount As valrevexControls.valrevexHeader
    ''' <summary>
    ''' The LocBer, LocCount, FarBer and FarCount sets are numbered only from 4 to 7, unlike the 1
    ''' to 7 sets above. Code that builds these names from an index must not ask for 1 to 3.
    ''' </summary>
    Friend WithEvents LocBer4 As valrevexControls.valrevexLabel
    Friend WithEvents LocBer5 As valrevexControls.valrevexLabel
    Friend WithEvents LocBer6 As valrevexControls.valrevexLabel
    Friend WithEvents LocBer7 As valrevexControls.valrevexLabel
    Friend WithEvents LocCount4 As valrevexControls.valrevexLabel
    Friend WithEvents LocCount5 As valrevexControls.valrevexLabel
    Friend WithEvents LocCount6 As valrevexControls.valrevexLabel
    Friend WithEvents LocCount7 As valrevexControls.valrevexLabel
    Friend WithEvents lblFarCount As valrevexControls.valrevexHeader
    Friend WithEvents FarBer4 As valrevexControls.valrevexLabel
    Friend WithEvents FarBer5 As valrevexControls.valrevexLabel
    Friend WithEvents FarBer6 As valrevexControls.valrevexLabel
    Friend WithEvents FarBer7 As valrevexControls.valrevexLabel
    Friend WithEvents FarCount4 As valrevexControls.valrevexLabel
    Friend WithEvents FarCount5 As valrevexControls.valrevexLabel
    Friend WithEvents FarCount6 As valrevexControls.valrevexLabel
    Friend WithEvents FarCount7 As valrevexControls.valrevexLabel
    ''' <summary>
    ''' A GroupBox field only holds the container. Which controls sit inside it depends on how its
    ''' Controls collection is filled, not on where the field is declared here.
    ''' </summary>
    Friend WithEvents grbSlotData As System.Windows.Forms.GroupBox
    Friend WithEvents Paddleboard As valrevexControls.valrevexLabel
    Friend WithEvents lblUnitStatus As valrevexControls.valrevexHeader

    Friend WithEvents UnitStatus As valrevexControls.valrevexLabel

    ''' <summary>
    ''' These plain WinForms labels, like Label4 to Label6 further down, use the framework Label
    ''' type and not a valrevexControls type. They do not get any behaviour that the valrevex
    ''' controls add.
    ''' </summary>
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' From here to the end, most values come in Q, R and S triples: Fofs, FarFofs, Bpv, E1Status,
    ''' E1AlmEnable, E1Force and OpMode. Code that covers one member of a triple usually has to
    ''' cover all three.
    ''' </summary>
    Friend WithEvents E1Fofs As System.Windows.Forms.GroupBox
    Friend WithEvents FarFofsQ As valrevexControls.valrevexLabel
    Friend WithEvents FarFofsR As valrevexControls.valrevexLabel
    Friend WithEvents FarFofsS As valrevexControls.valrevexLabel
    Friend WithEvents lblFarFoFs As valrevexControls.valrevexHeader
    Friend WithEvents FofsQ As valrevexControls.valrevexLabel
    Friend WithEvents FofsR As valrevexControls.valrevexLabel
    Friend WithEvents lblOfs As valrevexControls.valrevexHeader
    Friend WithEvents FofsS As valrevexControls.valrevexLabel
    Friend WithEvents E1Monitor As System.Windows.Forms.GroupBox
    Friend WithEvents BpvQ As valrevexControls.valrevexLabel
    Friend WithEvents E1StatusQ As valrevexControls.valrevexLabel
    Friend WithEvents BpvR As valrevexControls.valrevexLabel
    Friend WithEvents BpvS As valrevexControls.valrevexLabel
    Friend WithEvents E1StatusR As valrevexControls.valrevexLabel
    Friend WithEvents E1StatusS As valrevexControls.valrevexLabel
    Friend WithEvents lblBpvCount As valrevexControls.valrevexHeader
    Friend WithEvents lblE1Status As valrevexControls.valrevexHeader
    ''' <summary>
    ''' The alarm-enable, force and op-mode selectors use valrevexComboBox, which is a different
    ''' type from the valrevexEnableCombo used for XmtByte.
    ''' </summary>
    Friend WithEvents lblE1AlmEnable As valrevexControls.valrevexHeader
    Friend WithEvents E1AlmEnableS As valrevexControls.valrevexComboBox
    Friend WithEvents E1AlmEnableR As valrevexControls.valrevexComboBox
    Friend WithEvents E1AlmEnableQ As valrevexControls.valrevexComboBox
    Friend WithEvents E1Tests As System.Windows.Forms.GroupBox
    Friend WithEvents lblE1Force As valrevexControls.valrevexHeader
    Friend WithEvents E1ForceQ As valrevexControls.valrevexComboBox
    Friend WithEvents E1ForceR As valrevexControls.valrevexComboBox
    Friend WithEvents E1ForceS As valrevexControls.valrevexComboBox
    Friend WithEvents OpModeQ As valrevexControls.valrevexComboBox
    Friend WithEvents OpModeR As valrevexControls.valrevexComboBox
    Friend WithEvents OpModeS As valrevexControls.valrevexComboBox
    Friend WithEvents lblOpMode As valrevexControls.valrevexHeader
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' The clear check boxes come as one each for Q, R and S plus clrBpvAll. The names differ in
    ''' case (ClrBpvQ and clrBpvR), and VB treats that as the same spelling for references.
    ''' </summary>
    Friend WithEvents ClrBpvQ As valrevexControls.valrevexCheckBox
    Friend WithEvents clrBpvR As valrevexControls.valrevexCheckBox
    Friend WithEvents clrBpvAll As valrevexControls.valrevexCheckBox
    Friend WithEvents clrBpvS As valrevexControls.valrevexCheckBox
    ''' <summary>
    ''' Vts3 to Vts7 are declared in descending order. Declaration order has no effect on layout or
    ''' on the order in which events fire.
    ''' </summary>
    Friend WithEvents Vts7 As valrevexControls.valrevexLabel
    Friend WithEvents Vts6 As valrevexControls.valrevexLabel
    Friend WithEvents Vts5 As valrevexControls.valrevexLabel
    Friend WithEvents Vts4 As valrevexControls.valrevexLabel
    Friend WithEvents Vts3 As valrevexControls.valrevexLabel

End Class
