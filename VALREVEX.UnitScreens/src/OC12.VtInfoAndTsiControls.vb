' Declares the child controls of a unit screen that derives from UnitBaseControl: eight numbered
' label pairs, six lettered status labels with captions, a restore-time combo box, seven grid
' columns with matching headers, and a few standalone labels. Every field is WithEvents, so any
' Handles clause binds to whichever instance is currently assigned, and assigning a new instance
' moves those handlers to it.
Partial Class OC12
    Inherits UnitBaseControl

#Region " Dynamic Properties  "
    ''' <summary>
    ''' Sixteen labels form the pairs P1 to P8, declared from 8 down to 1, with one Ses label and
    ''' one Es label for each number.
    ''' </summary>
    Friend WithEvents SesP8 As valrevexLabel
    Friend WithEvents EsP8 As valrevexLabel
    Friend WithEvents SesP7 As valrevexLabel
    Friend WithEvents EsP7 As valrevexLabel
    Friend WithEvents SesP6 As valrevexLabel
    Friend WithEvents EsP6 As valrevexLabel
    Friend WithEvents SesP5 As valrevexLabel
    Friend WithEvents EsP5 As valrevexLabel
    Friend WithEvents SesP4 As valrevexLabel
    Friend WithEvents EsP4 As valrevexLabel
    Friend WithEvents SesP3 As valrevexLabel
    Friend WithEvents EsP3 As valrevexLabel
    Friend WithEvents SesP2 As valrevexLabel
    Friend WithEvents EsP2 As valrevexLabel
    Friend WithEvents SesP1 As valrevexLabel
    Friend WithEvents EsP1 As valrevexLabel
    Friend WithEvents lblPortX As System.Windows.Forms.Label
    ''' <summary>
    ''' The captions lblCbwA to lblCbwF match the status labels CbwStatusA to CbwStatusF by letter.
    ''' </summary>
    Friend WithEvents lblCbwF As System.Windows.Forms.Label
    Friend WithEvents lblCbwE As System.Windows.Forms.Label
    Friend WithEvents lblCbwD As System.Windows.Forms.Label
    Friend WithEvents lblCbwC As System.Windows.Forms.Label
    Friend WithEvents lblCbwB As System.Windows.Forms.Label
    Friend WithEvents lblCbwA As System.Windows.Forms.Label
    Friend WithEvents CbwStatusF As valrevexLabel
    Friend WithEvents CbwStatusE As valrevexLabel
    Friend WithEvents CbwStatusD As valrevexLabel
    Friend WithEvents CbwStatusC As valrevexLabel
    Friend WithEvents CbwStatusB As valrevexLabel
    Friend WithEvents CbwStatusA As valrevexLabel
    Friend WithEvents RestoreTime As valrevexComboBox
    Friend WithEvents lblRestoreTime As valrevexHeader
    Friend WithEvents LoopbackModePoh As valrevexLabel
    ''' <summary>
    ''' Global. makes the lookup start at the root namespace, so VALREVEX cannot resolve to a nested
    ''' namespace of the same name; each of the seven columns has a header of matching name below.
    ''' </summary>
    Friend WithEvents VtStatus As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents VtOnline As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents VtRdi As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents VtTest As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents VtType As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents VtJifPortSlot As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents VtJifPort As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents lblVtStatus As valrevexHeader
    Friend WithEvents lblVtOnline As valrevexHeader
    Friend WithEvents lblVtRdi As valrevexHeader
    Friend WithEvents lblVtTest As valrevexHeader
    Friend WithEvents lblVtType As valrevexHeader
    Friend WithEvents lblVtJifPort As valrevexHeader
    Friend WithEvents lblVtJifPortSlot As valrevexHeader
    Friend WithEvents lblvt As System.Windows.Forms.Label
    Friend WithEvents ColumnChNums As EnumColumn
    ''' <summary>
    ''' Paired with the lblSsmCompanion header declared next.
    ''' </summary>
    Friend WithEvents SsmCompanion As valrevexLabel
    Friend WithEvents lblSsmCompanion As valrevexHeader
#End Region

End Class
