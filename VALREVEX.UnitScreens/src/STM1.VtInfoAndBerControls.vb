' Declares, without any logic, the controls STM1 works with: count and BER value labels, three
' port-mode combo boxes, a group box, a set of grid columns with their header labels, and an
' error-history control. Each field is Friend WithEvents, so any member of the class can handle
' its events through a Handles clause.
Partial Class STM1
    Inherits UnitBaseControl

    Friend WithEvents B3Ber As valrevexLabel
    Friend WithEvents B2FebeCount As valrevexLabel
    Friend WithEvents B2FebeBer As valrevexLabel
    Friend WithEvents B2Count As valrevexLabel
    Friend WithEvents B1Count As valrevexLabel
    Friend WithEvents B2Ber As valrevexLabel
    Friend WithEvents B1Ber As valrevexLabel
    ''' <summary>
    ''' The three combo boxes are numbered 1 to 3. Assigning a new control to one of these
    ''' WithEvents fields moves any Handles-bound handlers from the old instance to the new one.
    ''' </summary>
    Friend WithEvents TIFPortMode3 As valrevexComboBox
    Friend WithEvents TIFPortMode2 As valrevexComboBox
    Friend WithEvents TIFPortMode1 As valrevexComboBox
    Friend WithEvents grpVTinfo As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These grid column types are written with Global, so the VALREVEX namespace resolves from the
    ''' root even if a nested name would shadow it.
    ''' </summary>
    Friend WithEvents TuTifPortSlot As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents TuTifPort As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents TuType As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents TuTest As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents TuRdi As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents TuOnline As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents TuStatus As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents lblTuTifPort As valrevexHeader
    Friend WithEvents lblTu As System.Windows.Forms.Label
    Friend WithEvents ColumnTus As EnumColumn
    Friend WithEvents lblTuType As valrevexHeader
    Friend WithEvents lblTuTest As valrevexHeader
    Friend WithEvents lblTuRdi As valrevexHeader
    Friend WithEvents lblTuOnline As valrevexHeader
    Friend WithEvents lblTuStatus As valrevexHeader
    Friend WithEvents lblTuTifPortSlot As valrevexHeader
    Friend WithEvents ValrevexLabel6 As valrevexLabel
    Friend WithEvents ValrevexHeader10 As valrevexHeader
    Friend WithEvents ErrorHist As Global.VALREVEX.valrevexErrorHist
End Class
