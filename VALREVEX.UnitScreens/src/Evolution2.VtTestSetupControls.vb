' Holds the control references that the Evolution2 control, a UnitBaseControl subclass, uses for
' its Vt test-setup grid: a set of numbered lblVt labels, one lblCbwTestCol1 label, and many
' valrevexComboBox fields. The combo boxes follow a Vt{Wan|Cbw}TestSetup{L|R}{n} naming pattern,
' so each name gives its series, its side and its index. Only fields are declared here, so every
' reference stays Nothing until code assigns it. Each is Friend and WithEvents, so other code in
' the same assembly can read them, and Handles clauses can bind to their events.
Partial Public Class Evolution2
    Inherits UnitBaseControl

    ''' <summary>
    ''' The lblVt labels are declared out of numeric order, and that order does not matter: a field
    ''' declaration never fixes a control's position, tab order or z-order, which come from its
    ''' properties and from the order controls are added.
    ''' </summary>
    Friend WithEvents lblVt7 As System.Windows.Forms.Label
    Friend WithEvents lblVt12 As System.Windows.Forms.Label
    Friend WithEvents lblVt6 As System.Windows.Forms.Label
    Friend WithEvents lblVt9 As System.Windows.Forms.Label
    Friend WithEvents lblVt3 As System.Windows.Forms.Label
    Friend WithEvents lblVt11 As System.Windows.Forms.Label
    Friend WithEvents lblVt5 As System.Windows.Forms.Label
    Friend WithEvents lblVt2 As System.Windows.Forms.Label
    Friend WithEvents lblVt1 As System.Windows.Forms.Label
    ''' <summary>
    ''' This label is the only one named after the Cbw series rather than numbered under lblVt.
    ''' </summary>
    Friend WithEvents lblCbwTestCol1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Wan left-hand fields 1 to 14 sit together here, while Wan left 19 to 28 appear below
    ''' among the Cbw pairs. Any code that builds field names from the pattern must accept both
    ''' groupings.
    ''' </summary>
    Friend WithEvents VtWanTestSetupL14 As valrevexComboBox
    Friend WithEvents VtWanTestSetupL12 As valrevexComboBox
    Friend WithEvents VtWanTestSetupL6 As valrevexComboBox
    Friend WithEvents VtWanTestSetupL13 As valrevexComboBox
    Friend WithEvents VtWanTestSetupL11 As valrevexComboBox
    Friend WithEvents VtWanTestSetupL5 As valrevexComboBox
    Friend WithEvents VtWanTestSetupL10 As valrevexComboBox
    Friend WithEvents VtWanTestSetupL9 As valrevexComboBox
    Friend WithEvents VtWanTestSetupL4 As valrevexComboBox
    Friend WithEvents VtWanTestSetupL8 As valrevexComboBox
    Friend WithEvents VtWanTestSetupL3 As valrevexComboBox
    Friend WithEvents VtWanTestSetupL7 As valrevexComboBox
    Friend WithEvents VtWanTestSetupL2 As valrevexComboBox
    Friend WithEvents VtWanTestSetupL1 As valrevexComboBox
    ''' <summary>
    ''' From here on, fields mostly come as a Cbw field followed by the Wan field with the same side
    ''' and number, such as R28 and then R28. Assigning a new control to a WithEvents field moves
    ''' its Handles-bound handlers to that control, and setting the field to Nothing detaches them.
    ''' </summary>
    Friend WithEvents VtCbwTestSetupR28 As valrevexComboBox
    Friend WithEvents VtWanTestSetupR28 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupR14 As valrevexComboBox
    Friend WithEvents VtWanTestSetupR14 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupL28 As valrevexComboBox
    Friend WithEvents VtWanTestSetupL28 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupL14 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupR26 As valrevexComboBox
    Friend WithEvents VtWanTestSetupR26 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupR12 As valrevexComboBox
    Friend WithEvents VtWanTestSetupR12 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupL26 As valrevexComboBox
    Friend WithEvents VtWanTestSetupL26 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupL12 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupR20 As valrevexComboBox
    Friend WithEvents VtWanTestSetupR20 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupR6 As valrevexComboBox
    Friend WithEvents VtWanTestSetupR6 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupL20 As valrevexComboBox
    Friend WithEvents VtWanTestSetupL20 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupL6 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupR27 As valrevexComboBox
    Friend WithEvents VtWanTestSetupR27 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupR13 As valrevexComboBox
    Friend WithEvents VtWanTestSetupR13 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupL27 As valrevexComboBox
    Friend WithEvents VtWanTestSetupL27 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupL13 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupR25 As valrevexComboBox
    Friend WithEvents VtWanTestSetupR25 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupR11 As valrevexComboBox
    Friend WithEvents VtWanTestSetupR11 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupL25 As valrevexComboBox
    Friend WithEvents VtWanTestSetupL25 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupL11 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupR19 As valrevexComboBox
    Friend WithEvents VtWanTestSetupR19 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupR5 As valrevexComboBox
    Friend WithEvents VtWanTestSetupR5 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupL19 As valrevexComboBox
    Friend WithEvents VtWanTestSetupL19 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupL5 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupR24 As valrevexComboBox
    Friend WithEvents VtWanTestSetupR24 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupR10 As valrevexComboBox
    Friend WithEvents VtWanTestSetupR10 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupL24 As valrevexComboBox
    Friend WithEvents VtWanTestSetupL24 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupL10 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupR23 As valrevexComboBox
    Friend WithEvents VtWanTestSetupR23 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupR9 As valrevexComboBox
    Friend WithEvents VtWanTestSetupR9 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupL23 As valrevexComboBox
    Friend WithEvents VtWanTestSetupL23 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupL9 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupR18 As valrevexComboBox
    Friend WithEvents VtWanTestSetupR18 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupR4 As valrevexComboBox
    Friend WithEvents VtWanTestSetupR4 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupL18 As valrevexComboBox
    Friend WithEvents VtWanTestSetupL18 As valrevexComboBox
    Friend WithEvents VtCbwTestSetupL4 As valrevexComboBox
    ''' <summary>
    ''' This Cbw right-hand field has no Wan partner declared after it, unlike the pairs above. Code
    ''' that pairs the two series by side and number cannot assume a matching Wan field always
    ''' follows.
    ''' </summary>
    Friend WithEvents VtCbwTestSetupR22 As valrevexComboBox

End Class
