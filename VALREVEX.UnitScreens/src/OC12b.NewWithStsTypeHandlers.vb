' Builds the screen, then routes text changes from the twelve StsType controls, numbered 12 down
' to 1, into one shared StsType_TextChanged handler, so a change in any of them runs the same
' handler.
Imports ValrevexControls
Imports valrevexObjects
Imports ValrevexDefs

Partial Public Class OC12b

    Public Sub New()
        InitializeComponent()
        ' This wiring comes after InitializeComponent, which creates these controls; adding a
        ' handler to a control that is still Nothing would throw.
        AddHandler StsType12.TextChanged, AddressOf StsType_TextChanged
        AddHandler StsType11.TextChanged, AddressOf StsType_TextChanged
        AddHandler StsType10.TextChanged, AddressOf StsType_TextChanged
        AddHandler StsType9.TextChanged, AddressOf StsType_TextChanged
        AddHandler StsType8.TextChanged, AddressOf StsType_TextChanged
        AddHandler StsType7.TextChanged, AddressOf StsType_TextChanged
        AddHandler StsType6.TextChanged, AddressOf StsType_TextChanged
        AddHandler StsType5.TextChanged, AddressOf StsType_TextChanged
        AddHandler StsType4.TextChanged, AddressOf StsType_TextChanged
        AddHandler StsType3.TextChanged, AddressOf StsType_TextChanged
        AddHandler StsType2.TextChanged, AddressOf StsType_TextChanged
        AddHandler StsType1.TextChanged, AddressOf StsType_TextChanged
    End Sub

End Class
