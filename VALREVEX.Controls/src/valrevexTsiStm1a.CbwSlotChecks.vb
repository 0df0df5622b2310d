' Checks slot availability on two ports, A and B, by reading control bits in CbwPortNow and slot
' entries in SlotsANow and SlotsBNow, where 255 marks an empty slot. The free-slot helpers number
' the ports 1 and 2, and the occupied-slot helpers number them 2 and 3, so port numbers are not
' interchangeable between them. checkForConfig compares these current arrays, plus TuNow, with
' their Val counterparts to detect unsaved changes.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class valrevexTsiStm1a
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    ''' <summary>
    ''' Ports 1 and 2 map to CbwPortNow(0) and CbwPortNow(1), and port 0 always gives False.
    ''' </summary>
    Private Function CbwSlotFree(ByVal port As Integer, ByVal slot As Integer) As Boolean

        If port = 0 Then
            CbwSlotFree = False
        ElseIf (CbwPortNow(port - 1) And 8) = 0 Then
            CbwSlotFree = False
        Else

            Dim NumSlots As Integer
            ' Bits 16 and 32 reduce the slot count from 6. For example, a value of 41 (32+8+1)
            ' gives 41 And 48 = 32, and 32 \ 16 = 2, so there are 4 slots.
            NumSlots = 6 - ((CbwPortNow(port - 1) And 48) \ 16)

            If slot > NumSlots - 1 Then
                CbwSlotFree = False
            ElseIf (CbwPortNow(port - 1) And 1) = 0 And slot = 0 Then
                CbwSlotFree = False
            Else

                Select Case port
                    Case 1 : CbwSlotFree = (SlotsANow(slot) = 255)
                    Case 2 : CbwSlotFree = (SlotsBNow(slot) = 255)
                End Select

            End If

        End If

    End Function
    ''' <summary>
    ''' This shifts the port numbering so that ports 2 and 3 map to CbwPortNow(0) and CbwPortNow(1)
    ''' and to SlotsA and SlotsB, while port 1 gives False.
    ''' </summary>
    Private Function CbwSlotOccupied(ByVal port As Integer, ByVal slot As Integer) As Boolean

        If port = 1 Then
            CbwSlotOccupied = False
        ElseIf (CbwPortNow(port - 2) And 8) = 0 Then
            CbwSlotOccupied = False
        Else

            Dim NumSlots As Integer
            NumSlots = 6 - ((CbwPortNow(port - 2) And 48) \ 16)

            If slot > NumSlots - 1 Then
                CbwSlotOccupied = False
            ElseIf (CbwPortNow(port - 2) And 1) = 0 And slot = 0 Then
                CbwSlotOccupied = False
            Else

                Select Case port
                    Case 2 : CbwSlotOccupied = (SlotsANow(slot) <> 255)
                    Case 3 : CbwSlotOccupied = (SlotsBNow(slot) <> 255)
                End Select

            End If

        End If

    End Function
    Private Function CbwAnySlotOccupied(ByVal port As Integer) As Boolean

        CbwAnySlotOccupied = False
        If port = 1 Then Exit Function
        If (CbwPortNow(port - 2) And 8) = 0 Then Exit Function

        Dim NumSlots As Integer
        Dim slot As Integer
        ' The count is capped at 4, matching the four slot entries that checkForConfig compares.
        NumSlots = Math.Min(6 - ((CbwPortNow(port - 2) And 48) \ 16), 4)

        For slot = 0 To NumSlots - 1
            If (CbwPortNow(port - 2) And 1) = 1 Or slot > 0 Then
                Select Case port
                    Case 2 : If (SlotsANow(slot) <> 255) Then CbwAnySlotOccupied = True : Exit Function
                    Case 3 : If (SlotsBNow(slot) <> 255) Then CbwAnySlotOccupied = True : Exit Function
                End Select
            End If
        Next

    End Function
    ''' <summary>
    ''' This checks the opposite port: port 2 checks B and port 3 checks A. If that port lacks bit
    ''' value 8, only its slot 0 is tested.
    ''' </summary>
    Private Function otherCbwAnySlotFree(ByVal port As Integer) As Boolean

        Select Case port
            Case 2
                If (CbwPortNow(1) And 8) = 8 Then
                    otherCbwAnySlotFree = CbwAnySlotFree(2)
                Else
                    otherCbwAnySlotFree = (SlotsBNow(0) = 255)
                End If
            Case 3
                If (CbwPortNow(0) And 8) = 8 Then
                    otherCbwAnySlotFree = CbwAnySlotFree(1)
                Else
                    otherCbwAnySlotFree = (SlotsANow(0) = 255)
                End If
            Case Else
                otherCbwAnySlotFree = False
        End Select

    End Function
    Private Function CbwPortSlot1Tu(ByVal port As Integer) As Boolean

        If port = 0 Then
            CbwPortSlot1Tu = False
        ElseIf (CbwPortNow(port - 1) And 8) = 0 Then
            CbwPortSlot1Tu = False
        Else
            ' Returns True only for an enabled port whose bit value 1 is clear, which is the same
            ' case that makes slot 0 unavailable above.
            CbwPortSlot1Tu = ((CbwPortNow(port - 1) And 1) = 0)
        End If

    End Function



    ''' <summary>
    ''' Returns True at the first difference between a current value and its stored value, and
    ''' otherwise keeps the default of False.
    ''' </summary>
    Private Function checkForConfig() As Boolean

        Dim i As Integer, j As Integer
        For i = 0 To 2
            For j = 0 To 20
                If TuNow(i, j) <> TuVal(i, j) Then checkForConfig = True : Exit Function
            Next
        Next
        For i = 0 To 1
            If CbwPortNow(i) <> CbwPortVal(i) Then checkForConfig = True : Exit Function
        Next
        For i = 0 To 3
            If SlotsANow(i) <> SlotsAVal(i) Then checkForConfig = True : Exit Function
            If SlotsBNow(i) <> SlotsBVal(i) Then checkForConfig = True : Exit Function
        Next

    End Function

End Class
