' Declares the child controls of this unit screen as fields: three tab pages, two group boxes,
' labels, headers, combo boxes, a check box, enum columns and custom port controls. Each field is
' WithEvents, so a Handles clause in the class follows whichever instance is assigned: assigning a
' new control detaches handlers from the old one and attaches them to the new one. Every field
' starts as Nothing, and no handler runs until a control is assigned. Being Friend, any code in
' the assembly can read or replace these controls.
Partial Public Class STM1cbw
    Inherits UnitBaseControl

    Friend WithEvents tabSTS1Backup As System.Windows.Forms.TabPage
    Friend WithEvents TabTsiBackup As System.Windows.Forms.TabPage
    Friend WithEvents TabJifportBackup As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ValrevexComboBox1 As valrevexComboBox
    Friend WithEvents ValrevexHeader1 As valrevexHeader
    Friend WithEvents ValrevexComboBox2 As valrevexComboBox
    Friend WithEvents ValrevexComboBox5 As valrevexComboBox
    Friend WithEvents ValrevexTsiStm1a3 As valrevexTsiStm1a
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents EnumColumn2 As EnumColumn
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexComboBox3 As valrevexComboBox
    Friend WithEvents ValrevexComboBox4 As valrevexComboBox
    Friend WithEvents ValrevexComboBox6 As valrevexComboBox
    Friend WithEvents ValrevexTIFport2 As valrevexTIFport
    Friend WithEvents ActiveConfig As valrevexComboBox
    Friend WithEvents lblActiveConfig As valrevexHeader
    Friend WithEvents AllowConfigTwo As valrevexCheckBox
    Friend WithEvents ActiveConfigR As valrevexLabel
    Friend WithEvents EnumColumn1 As EnumColumn
    Friend WithEvents LoopbackModePoh As valrevexLabel
    Friend WithEvents tugtype3 As valrevexComboBox
End Class
