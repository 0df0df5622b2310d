Imports VALREVEX.Tsi

Partial Public Class valrevexTsiOC3a
    Inherits UserControl
    Implements DatapointCustomControl

    Private Function otherSpePortFree(ByVal port As Integer) As Boolean
        Try
            'return true if the other port is free
            'if it is an spe port
            'if it is an cbw port with no slots
            'return false if the other port is config
            If port = 2 Then
                ' Port 2 checks CbwPortNow(0) and port 1 checks CbwPortNow(1), so each call asks
                ' about the opposite port. Only the enable and type bits matter: slot type without
                ' enable goes to SpePortFree, slot type with enable goes to the slot scan, and
                ' anything else is taken.
                Select Case CbwPortNow(0) And (CbwPortCommand.ctPortEnable Or CbwPortCommand.ctPortType)
                    Case CbwPortCommand.ctSlot1VT
                        Return SpePortFree(1)
                    Case CbwPortCommand.ctPortEnable Or CbwPortCommand.ctSlot1VT
                        Return CbwAnySlotFree(1)
                    Case Else
                        Return False
                End Select
            ElseIf port = 1 Then
                Select Case CbwPortNow(1) And (CbwPortCommand.ctPortEnable Or CbwPortCommand.ctPortType)
                    Case CbwPortCommand.ctSlot1VT
                        Return SpePortFree(2)
                    Case CbwPortCommand.ctPortEnable Or CbwPortCommand.ctSlot1VT
                        Return CbwAnySlotFree(2)
                    Case Else
                        Return False
                End Select
            End If
        Catch ex As Exception
            ' The error goes to PassError listeners instead of being rethrown, and the caller then
            ' gets False.
            RaiseEvent PassError(ex, Me.Name & ".otherSpePortFree")
        End Try
        ' This is reached only after an exception or when port is neither 1 nor 2, and Nothing
        ' converts to False.
        Return Nothing
    End Function
    ''' <summary>
    ''' Return true if port is enabled and a slot is free
    ''' </summary>
    Private Function CbwAnySlotFree(ByVal port As Integer) As Boolean 'port= 1-2 
        ' Port 0 selects no CBW port, and a disabled port never reports free slots.
        If port = 0 Then Return False
        If (CbwPortNow(port - 1) And CbwPortCommand.ctPortEnable) = 0 Then Return False
        'port is enabled slots can be added 
        'see if any slots are free
        Dim ne As Integer
        ' The slot count comes from the two slot-enable bits divided by &H10. For example, masked
        ' bits of &H20 give ne = 6 - 2 = 4, so slots 0-3 are scanned. Masked bits of 0 or &H10
        ' would give 6 or 5, but a port holds only the four slots 0-3, so the scan stops there.
        ne = Math.Min(6 - (CbwPortNow(port - 1) And (CbwPortCommand.ct1SlotEnable Or CbwPortCommand.ct2SlotEnable)) \ &H10, 4)
        For i As Integer = 0 To ne - 1
            ' Slot 0 counts only when the port type bits equal ctSlot1VT, while later slots always
            ' count. The value 255 marks a vacant slot.
            If ((CbwPortNow(port - 1) And CbwPortCommand.ctPortType) = CbwPortCommand.ctSlot1VT) Or i > 0 Then
                Select Case port
                    Case 1
                        If SlotsANow(i) = 255 Then Return True
                    Case 2
                        If SlotsBNow(i) = 255 Then Return True
                End Select
            End If
        Next
        Return False
    End Function
    ''' <summary>
    ''' Return true if slot is vacant
    ''' </summary>
    Private Function CbwSlotFree(ByVal port As Integer, ByVal slot As Integer) As Boolean  'port= 1-2 slot = 0-3
        If port = 0 Then Return False
        If (CbwPortNow(port - 1) And CbwPortCommand.ctPortEnable) = 0 Then Return False
        'port is enabled slots can be added 
        'is this a valid slot
        Dim ne As Integer
        ne = 6 - (CbwPortNow(port - 1) And (CbwPortCommand.ct1SlotEnable Or CbwPortCommand.ct2SlotEnable)) \ &H10
        If slot > ne - 1 Then Return False
        ' Here slot 0 is refused when the port type bits are zero, so whether slot 0 counts
        ' depends on the type field.
        If ((CbwPortNow(port - 1) And CbwPortCommand.ctPortType) = 0) And slot = 0 Then Return False
        Select Case port
            Case 1
                Return SlotsANow(slot) = 255
            Case 2
                Return SlotsBNow(slot) = 255
        End Select
    End Function
    ''' <summary>
    ''' Return true if slot is assigned
    ''' </summary>
    Private Function CbwSlotOccupied(ByVal port As Integer, ByVal slot As Integer) As Boolean  'port= 2-3 slot = 0-3
        ' This function numbers ports 2-3, so port 2 maps to CbwPortNow(0) and SlotsANow, while
        ' the free-slot checks use 1-2.
        If port = 1 Then Return False
        If (CbwPortNow(port - 2) And CbwPortCommand.ctPortEnable) = 0 Then Return False
        'port is enabled slots can be added 
        'is this a valid slot
        Dim ne As Integer
        ne = 6 - (CbwPortNow(port - 2) And (CbwPortCommand.ct1SlotEnable Or CbwPortCommand.ct2SlotEnable)) \ &H10
        If slot > ne - 1 Then Return False
        If ((CbwPortNow(port - 2) And CbwPortCommand.ctPortType) = 0) And slot = 0 Then Return False
        Select Case port
            Case 2
                Return Not (SlotsANow(slot) = 255)
            Case 3
                Return Not (SlotsBNow(slot) = 255)
        End Select
    End Function
    ''' <summary>
    ''' This uses the same slot count and slot-0 rule as CbwAnySlotFree, but with ports 2-3 and
    ''' looking for an assigned slot.
    ''' </summary>
    Private Function CbwAnySlotOccupied(ByVal port As Integer) As Boolean  'port= 2-3 
        If port = 1 Then Return False
        If (CbwPortNow(port - 2) And CbwPortCommand.ctPortEnable) = 0 Then Return False
        'port is enabled slots can be added 
        'see if any slots are occupied
        Dim ne As Integer
        ne = Math.Min(6 - (CbwPortNow(port - 2) And (CbwPortCommand.ct1SlotEnable Or CbwPortCommand.ct2SlotEnable)) \ &H10, 4)
        For i As Integer = 0 To ne - 1
            If ((CbwPortNow(port - 2) And CbwPortCommand.ctPortType) = CbwPortCommand.ctSlot1VT) Or i > 0 Then
                Select Case port
                    Case 2
                        If SlotsANow(i) <> 255 Then Return True
                    Case 3
                        If SlotsBNow(i) <> 255 Then Return True
                End Select
            End If
        Next
        Return False
    End Function
    Private Function otherCbwAnySlotFree(ByVal port As Integer) As Boolean 'port= cbw port 2-3
        Select Case port
            Case 2
                ' When the other port is disabled, only its slot 0 is tested for vacancy.
                If (CbwPortNow(1) And CbwPortCommand.ctPortEnable) = CbwPortCommand.ctPortEnable Then Return CbwAnySlotFree(2) Else Return SlotsBNow(0) = 255
            Case 3
                If (CbwPortNow(0) And CbwPortCommand.ctPortEnable) = CbwPortCommand.ctPortEnable Then Return CbwAnySlotFree(1) Else Return SlotsANow(0) = 255
        End Select
    End Function
    ''' <summary>
    ''' Return true if port type is set to slot
    ''' </summary>
    Private Function CbwPortSlot1Vt(ByVal port As Integer) As Boolean
        If port = 0 Then Return False
        If (CbwPortNow(port - 1) And CbwPortCommand.ctPortEnable) = 0 Then Return False
        ' This returns true when the port is enabled and its type bits are zero.
        Return (CbwPortNow(port - 1) And CbwPortCommand.ctPortType) = 0
    End Function

#Region "configure methods"
    ''' <summary>
    ''' This stops at the first difference. The loop bounds are fixed, so VtNow and VtVal must be at
    ''' least 3 by 28, the CbwPort arrays 2 long and the slot arrays 4 long.
    ''' </summary>
    Private Function checkForConfig() As Boolean
        'return true if any vt field, cbwport field, or slots field is different between now and val
        For k As Integer = 0 To 2 'vc, vtg group
            For j As Integer = 0 To 27 'vt index
                If VtNow(k, j) <> VtVal(k, j) Then Return True
            Next
        Next
        For i As Integer = 0 To 1
            If CbwPortNow(i) <> CbwPortVal(i) Then Return True
        Next
        For i As Integer = 0 To 3
            If SlotsANow(i) <> SlotsAVal(i) Then Return True
            If SlotsBNow(i) <> SlotsBVal(i) Then Return True
        Next
        Return False
    End Function
#End Region

End Class
