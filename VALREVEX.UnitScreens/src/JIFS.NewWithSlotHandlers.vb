' Builds the control, then connects each of the three slot controls (SlotR, SlotQ, SlotP) to its
' own drop-down and text-changed handlers, while all three value-change events share the single
' ReassignCommPathElement handler.
Option Strict Off
Option Explicit On

Partial Public Class JIFS
    Inherits UnitBaseControl

    Public Sub New()
        MyBase.New()
        InitializeComponent()

        AddHandler SlotR.DropDown, AddressOf SlotR_DropDown
        AddHandler SlotR.OnCbValueChanged, AddressOf ReassignCommPathElement
        AddHandler SlotR.TextChanged, AddressOf SlotR_Changed

        AddHandler SlotQ.DropDown, AddressOf SlotQ_DropDown
        AddHandler SlotQ.OnCbValueChanged, AddressOf ReassignCommPathElement
        AddHandler SlotQ.TextChanged, AddressOf SlotQ_Changed

        AddHandler SlotP.DropDown, AddressOf SlotP_DropDown
        AddHandler SlotP.OnCbValueChanged, AddressOf ReassignCommPathElement
        AddHandler SlotP.TextChanged, AddressOf SlotP_Changed
    End Sub

End Class   'JIFS
