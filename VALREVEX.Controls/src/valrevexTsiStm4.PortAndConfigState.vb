Imports VALREVEX.Objects
Imports VALREVEX.Defs

Partial Public Class valrevexTsiStm4
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

#Region "MemberVariables"

    ' Copy of configuration data used to manage the user interface.
    '    1) The user configures the control and this copy is used to set reasonable default values
    '       into the collection of input fields.
    '    2) Periodic update messages from the device are used to monitor the state of the device and this
    '       copy is used to see if any requests to change the state of some object have been implemented.
    ' All of the processing logic for the user interface is based on these data.

    ' Working arrays of GridColumn objects

#End Region

#Region "Enumerations"

    Private Enum CbwModes As Integer
        Disabled = 0
        TU12_Drop = 1
        TU12_Tie = 2
        TU3_Drop = 3
        TU3_Tie = 4
        CBW_4 = 5
        CBW_6 = 6
        CBW_12 = 7
        Unknown = 8
    End Enum

#End Region

#Region "Port State"

    ' Return true if this port is SPE and is occupied
    Private Function SpePortOccupied(ByVal port As Integer) As Boolean
        Try

            ' Make sure it is a SPE port
            If (CbwPortNow(port) And &H9) <> &H1 Then Return False

            ' Assume it is available
            Return SlotAssigned(port, 0)

        Catch ex As Exception

            ' Errors are passed to the host through PassError and the caller then sees False.
            RaiseEvent PassError(ex, Name + ".SpePortOccupied")
        End Try
        Return False
    End Function

    ' Returns true if the other SPE port is free
    Private Function OtherSpePortFree(ByVal port As Integer) As Boolean

        ' Scan the other ports
        For Port1 As Integer = 0 To 4

            ' Skip myself
            If Port1 <> port Then

                ' Check port mode
                Dim mode As Integer = CbwPortNow(Port1) And &H9
                Dim free As Boolean
                ' &H1 marks an SPE port and &H9 a CBW port; any other mode counts as not free.
                If mode = &H1 Then

                    ' Make sure it is a SPE port and free
                    free = SpePortFree(Port1)

                ElseIf mode = &H9 Then

                    ' Check the CBW ports
                    free = CbwAnySlotFree(Port1)
                Else
                    free = False
                End If

                ' Done if any SPE port is free
                If free = True Then Return True

            End If
        Next

        ' Not free
        Return False
    End Function

    ' Returns true if this port is SPE and is free
    Private Function SpePortFree(ByVal port As Integer) As Boolean
        Try

            ' Make sure it is a SPE port that can be configured as an SPE port
            If (CbwPortNow(port) And &H89) <> &H1 Then Return False

            ' Assume it is available
            Return Not SlotAssigned(port, 0)

        Catch ex As Exception

            RaiseEvent PassError(ex, Name + ".SpePortFree")
        End Try
        Return False
    End Function

    ' Returns true if this port is a CBW port and has at least one free slot
    Private Function CbwAnySlotFree(ByVal port As Integer) As Boolean
        Try

            ' Make sure it is a CBW port
            If Not PortModeCbw(port) Then Return False

            ' Scan all of the slots
            For slot As Integer = 0 To SlotPortsArray(port).NumberOfRows - 1

                ' Check the allowed range
                If (AllowTuSet(port) = False) Or (slot > 0) Then

                    ' Assume it is available
                    If Not SlotAssigned(port, slot) Then Return True
                End If
            Next

        Catch ex As Exception

            RaiseEvent PassError(ex, Name + ".CbwAnySlotFree")
        End Try
        Return False
    End Function

    ' Returns true if this port slot is free or will be free with a CBW change
    Private Function CbwSlotFree(ByVal port As Integer, ByVal slot As Integer) As Boolean
        Try

            ' Make sure it is a CBW port
            If Not PortModeCbw(port) Then Return False

            ' Check slot range
            If slot > SlotPortsArray(port).NumberOfRows - 1 Then Return False

            ' Check the allowed slots
            If AllowTuSet(port) = True And slot = 0 Then Return False

            ' Check if the slot is free
            Return Not SlotAssigned(port, slot)

        Catch
            ' Any exception here gives False with no PassError report.
            Return False
        End Try
    End Function

    ' Returns true if any tug3 in any VC4 is free
    Private Function SpeAnyVc4TugFree() As Boolean

        ' Scan for a free DS3tug3
        For Vc4 As Integer = 0 To 3
            ' Four VC4s of three Tug-3s each are scanned; the first free one ends the search.
            If SpeAnyTug3Free(Vc4) Then Return True
        Next

        ' No free TU3
        Return False

    End Function

    ' Returns true if any tug3 in this VC4 is free
    Private Function SpeAnyTug3Free(ByVal vc4 As Integer) As Boolean

        ' Scan for any free DS3tug3
        For tug3 As Integer = 0 To 2

            ' Done if a Tug is free
            If SpeVc4TugFree(vc4, tug3) Then Return True
        Next

        ' No free TU3
        Return False
    End Function

    ' Returns true if this VC4 Tug-3 is available for use
    Private Function SpeVc4TugFree(ByVal vc4 As Integer, ByVal tug3 As Integer) As Boolean

        ' Track usage by all users
        Dim TuCrossConected(20) As Boolean
        ' Entries start True and become False when a non-hairpinned TU path of any port lands in
        ' this VC4/Tug-3; a single False makes the Tug-3 unavailable.
        For i = 0 To 20 : TuCrossConected(i) = True : Next

        ' Scan DS3 and E3 ports
        Dim port As Integer
        For port = 0 To 5

            ' Get port mode
            Dim mode As Integer
            If port > 0 Then
                ' Index 0 stands for the DS1/E1 group; indices 1 to 5 map to CbwPortNow(port - 1),
                ' so SPE and slot lookups use port - 1 while the TU lookups keep the unshifted
                ' index.
                mode = CbwPortNow(port - 1) And &H89
            Else
                mode = 0     ' DS1 and E1 ports can NEVER be SPE
            End If

            ' Check state
            Select Case mode

                Case &H0   ' DS1 tug3,    0000 0000

                    ' Track tu path usages
                    For tu = 0 To 20

                        ' Check for match
                        If (TuHairpinned(port, tu) = False) Then
                            If vc4 = TuVC4(port, tu) And tug3 = TuTug3(port, tu) Then
                                Dim n As Integer = TuVC4Tu(port, tu)
                                ' This function has no Try, so TU numbers outside 0 to 20 are
                                ' skipped here instead of throwing to the caller.
                                If (n >= 0) And (n < TuCrossConected.Length) Then
                                    TuCrossConected(n) = False
                                End If
                            End If
                        End If
                    Next

                ' A plain SPE port uses only slot 0.
                Case &H1    ' Sdh TU3,      0000 0001
                    If SlotHairpinned(port - 1, 0) = False Then
                        If vc4 = SpeVC4(port - 1, 0) And tug3 = SpeTug3(port - 1, 0) Then
                            Return False
                        End If
                    End If

                ' This mode can carry both TU paths and SPE slots, so both are checked.
                Case &H8    ' Fully Programmable, 0000 1000

                    ' Track CBW use of the tu paths
                    For tu = 0 To 20

                        ' Check for match
                        If (TuHairpinned(port, tu) = False) Then
                            If vc4 = TuVC4(port, tu) And tug3 = TuTug3(port, tu) Then
                                Dim n As Integer = TuVC4Tu(port, tu)
                                If (n >= 0) And (n < TuCrossConected.Length) Then
                                    TuCrossConected(n) = False
                                End If
                            End If
                        End If
                    Next

                    ' Check Sdh used of Tu3
                    For slot = 0 To SlotPortsArray(port - 1).NumberOfRows - 1
                        If (SlotHairpinned(port - 1, slot) = False) Then
                            If vc4 = SpeVC4(port - 1, slot) And tug3 = SpeTug3(port - 1, slot) Then
                                Return False
                            End If
                        End If
                    Next

                Case &H9    ' Fully Programmable, 0000 1001

                    ' Check Sdh used of Tu3
                    For slot = 0 To SlotPortsArray(port - 1).NumberOfRows - 1
                        If (SlotHairpinned(port - 1, slot) = False) Then
                            If vc4 = SpeVC4(port - 1, slot) And tug3 = SpeTug3(port - 1, slot) Then
                                Return False
                            End If
                        End If
                    Next

            End Select

        Next port

        ' Check for a free path
        For tu = 0 To 20
            If TuCrossConected(tu) = False Then Return False
        Next

        ' ok
        Return True
    End Function

    ' Returns true if this slot is occupied by a SPE port
    Private Function CbwSlotOccupied(ByVal port As Integer, ByVal slot As Integer) As Boolean

        ' Make sure it is a CBW port
        If Not PortModeCbw(port) Then Return False

        ' Check slot range
        If slot > SlotPortsArray(port).NumberOfRows - 1 Then Return False

        ' Check the allowed slots
        If AllowTuSet(port) = True And slot = 0 Then Return False

        ' Check if the slot is free
        Return SlotAssigned(port, slot)

    End Function

    ' Returns true if this port slot is occupied by a CBW connection
    Private Function CbwAnySlotOccupied(ByVal port As Integer) As Boolean

        ' Make sure it is a CBW port
        If Not PortModeCbw(port) Then Return False

        ' Scan all of the slots
        For slot As Integer = 0 To SlotPortsArray(port).NumberOfRows - 1

            ' Check the allowed range
            If (slot > 0) OrElse (AllowTuSet(port) = False) Then

                ' Assume it is available
                If SlotAssigned(port, slot) Then Return True
            End If
        Next

        ' false
        Return False
    End Function

    ' Returns true if any other ports have room for a CBW connection
    Private Function OtherCbwAnySlotFree(ByVal port As Integer) As Boolean
        Try

            ' Scan all other ports
            For port1 As Integer = 0 To 4
                If port <> port1 Then

                    ' Check port state
                    If PortModeCbw(port1) Then

                        ' Done if any slot is free
                        If CbwAnySlotFree(port1) Then Return True

                    ElseIf SpePortFree(port1) Then

                        ' Done if any slot is free
                        Return True

                    End If

                End If
            Next

        Catch ex As Exception

            RaiseEvent PassError(ex, Name + ".OtherCbwAnySlotFree")
        End Try
        Return False
    End Function

#End Region

#Region "Configuration State"

    ' Returns true if any data has been edited
    Private Function IsAnyEdited() As Boolean
        Try

            ' Check all ports
            For port = 0 To CbwPortNow.Length - 1
                If PortModeEdited(port) Then Return True
            Next

            ' Check all Tu12s
            For v4 As Integer = 0 To 5
                ' Indices 0 to 5 match the six port indices used for TU paths, 21 paths each.
                For t12 As Integer = 0 To 20
                    If TuEdited(v4, t12) Then Return True
                Next
            Next

            ' Check all cbw slots
            For port As Integer = 0 To 4
                For Slot As Integer = 0 To GetRangeForCbw(port)

                    ' Check for edit
                    If SlotEdited(port, Slot) Then Return True
                Next
            Next

        Catch ex As Exception

            RaiseEvent PassError(ex, Name + ".IsAnyEdited")
        End Try
        Return False
    End Function

    ' Returns true if any tug12 in this port has been edited
    Private Function IsPortAnyTuEdited(ByVal port As Integer) As Boolean
        Try

            ' Check cross connects.  Note that 
            '     port = 0 = nothing
            '            1 = Vc4 0
            '            2 = Vc4 1
            '            3 = Vc4 2
            '            4 = Vc4 3
            Dim vc4 As Integer = port
            For tu12 As Integer = 0 To 20

                ' Check for edit
                If TuEdited(vc4, tu12) Then Return True
            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Name + ".IsAnyEdited")
        End Try

        Return False

    End Function

#End Region

#Region "VC4 and TU12 State"

    'Checks for an occupied Tug12 in this Vc4
    Private Function CheckTug12(ByVal Vc4 As Integer, ByVal Tug3 As Integer) As Boolean
        Try

            'Check against tug type
            If (Tug3 >= 0) And (Tug3 < TugTypeNow.Length) Then
                Select Case Vc4
                    ' Each TugTypeNow entry packs two bits per VC4, VC4 n in bits 2n and 2n+1.
                    ' Example: TugTypeNow(1) = &HC gives False for (1, 1) and True for (0, 1), (2,
                    ' 1) and (3, 1).
                    Case 0 : Return ((TugTypeNow(Tug3) And &H3) = 0)
                    Case 1 : Return ((TugTypeNow(Tug3) And &HC) = 0)
                    Case 2 : Return ((TugTypeNow(Tug3) And &H30) = 0)
                    Case 3 : Return ((TugTypeNow(Tug3) And &HC0) = 0)
                End Select
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Name + ".CheckTug12")
            Return False
        End Try
        ' A Vc4 outside 0 to 3 or a Tug3 outside the array also ends here as False.
        Return False
    End Function

    ' Checks all Tug3s in this Vc4
    Private Function CheckVc4(ByVal Vc4 As Integer) As Boolean
        Try

            Dim result As Boolean = True
            For Tug3 As Integer = 0 To 2
                ' The result stays True only when the two-bit field for this VC4 is nonzero in
                ' every one of Tug-3s 0 to 2.
                result = result And Not CheckTug12(Vc4, Tug3)
            Next
            Return result
        Catch ex As Exception
            RaiseEvent PassError(ex, Name + ".CheckVc4")
            Return False
        End Try
    End Function

    'Checks whether this Vc4 is in bypass mode
    Private Function CheckVc4Bypass(ByVal Vc4 As Integer) As Boolean
        ' And checks both bounds first, then AndAlso skips the index when either fails, so an
        ' out-of-range Vc4 returns False without throwing.
        Return (Vc4 >= 0) And (Vc4 < Vc4BypassNow.Length) AndAlso Vc4BypassNow(Vc4) = "Bypass"
    End Function

#End Region

End Class
