Namespace Global.VALREVEX.Tsi

    ''' <summary>
    ''' Bits of a CBW port value (CbwPort datapoint of the OC-3 TSI): bit 0 the port type (slot 1
    ''' carries VTs), bit 3 the CBW tie enable, bits 4-5 the slot-enable count (&amp;H28 is CBW-4,
    ''' six slots less the count), bit 7 the port disable. Values as the TSI code decodes them.
    ''' </summary>
    <Flags()> Public Enum CbwPortCommand
        ctPortType = &H1
        ctSlot1VT = &H1
        ctPortEnable = &H8
        ct1SlotEnable = &H10
        ct2SlotEnable = &H20
    End Enum

End Namespace
