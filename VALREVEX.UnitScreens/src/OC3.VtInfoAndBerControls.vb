' Declares the OC3 unit screen's controls, all as WithEvents fields so that methods with Handles
' clauses can receive their events. The controls are B1, B2 and B3 count and BER labels, a section
' status label, left and right loopback combo boxes, a VT information group with grid columns and
' headers, and an error history control.
Partial Class OC3
    Inherits UnitBaseControl

    ''' <summary>
    ''' Each B3 count label has a BER label with the same prefix; STS1 and STS2 also have FEBE
    ''' pairs, STS3 has none.
    ''' </summary>
    Friend WithEvents B3Sts3Count As valrevexLabel
    Friend WithEvents B3Sts3Ber As valrevexLabel
    Friend WithEvents B3Sts2FebeCount As valrevexLabel
    Friend WithEvents B3Sts2FebeBer As valrevexLabel
    Friend WithEvents B3Sts2Count As valrevexLabel
    Friend WithEvents B3Sts2Ber As valrevexLabel
    Friend WithEvents B3Sts1FebeCount As valrevexLabel
    Friend WithEvents B3Sts1FebeBer As valrevexLabel
    Friend WithEvents B3Sts1Count As valrevexLabel
    Friend WithEvents B3Sts1Ber As valrevexLabel
    ''' <summary>
    ''' B2 has only a FEBE pair and B1 only a plain pair, so the pairs differ between B1, B2 and B3.
    ''' </summary>
    Friend WithEvents B2FebeCount As valrevexLabel
    Friend WithEvents B2FebeBer As valrevexLabel
    Friend WithEvents B1Count As valrevexLabel
    Friend WithEvents SectionStatus As valrevexLabel
    Friend WithEvents B1Ber As valrevexLabel
    Friend WithEvents LoopbackLeft As valrevexComboBox
    Friend WithEvents LoopbackRight As valrevexComboBox
    Friend WithEvents grpVTinfo As System.Windows.Forms.GroupBox
    Friend WithEvents ColumnChNums As EnumColumn
    Friend WithEvents lblvt As System.Windows.Forms.Label
    Friend WithEvents VtJifPort As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents VtJifPortSlot As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents VtType As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents VtTest As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents VtRdi As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents VtOnline As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents VtStatus As Global.VALREVEX.valrevexGridColumn
    ''' <summary>
    ''' Each VT grid column from VtJifPort to VtStatus has a matching header field named with an lbl
    ''' prefix; ColumnChNums is an EnumColumn and has none.
    ''' </summary>
    Friend WithEvents lblVtType As valrevexHeader
    Friend WithEvents lblVtTest As valrevexHeader
    Friend WithEvents lblVtRdi As valrevexHeader
    Friend WithEvents lblVtOnline As valrevexHeader
    Friend WithEvents lblVtStatus As valrevexHeader
    Friend WithEvents lblVtJifPortSlot As valrevexHeader
    Friend WithEvents lblVtJifPort As valrevexHeader
    Friend WithEvents ValrevexLabel2 As valrevexLabel
    Friend WithEvents ValrevexHeader2 As valrevexHeader
    Friend WithEvents ErrorHist As Global.VALREVEX.valrevexErrorHist
End Class
