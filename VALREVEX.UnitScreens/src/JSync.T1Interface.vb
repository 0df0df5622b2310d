Imports System.Windows.Forms
Imports VALREVEX.valrevexControlsLib

Partial Public Class JSync
    Inherits UnitBaseControl


    Private Sub PortBLineCode_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Or evaluates both sides. A blank port type or line code skips the update and
            ' leaves the violation controls unchanged.
            If PortBType.Text = "" Or LineCodePortB.Text = "" Then
            Else
                ' Only the violation controls are refreshed here; frame format and line-code
                ' greying are not recomputed.
                UpdateT1InterfaceViolationErrors(2)
            End If
        Catch ex As Exception
            ' The exception goes to TransferError with a location label and is not rethrown,
            ' so the handler returns normally.
            TransferError(ex, Name & ".PortBLineCode")
        End Try
    End Sub


    Private Sub UpdateT1InterfaceFrameAndLineCode(ByVal portNum As Integer)
        Try
            Dim portSelection As Integer = 0
            Dim lboSelection As Integer = 0

            ' Port numbers other than 1 and 2 change nothing, and the same holds in the other
            ' update methods.
            Select Case portNum
                Case 1
                    portSelection = PortAType.ValueTag(PortAType.Text)
                    lboSelection = PortAOutType.ValueTag(PortAOutType.Text)
                    ' True greys the control, so frame format stays active only when the port
                    ' type tag is 3 or the output tag is 4.
                    FrameFormatPortA.valrevexDisableText = Not (portSelection = 3 Or lboSelection = 4) 'Is Not LBO Interface (Port A) then grey Frame Format
                    ' Output tag 5 enables line code but not frame format.
                    LineCodePortA.valrevexDisableText = Not (portSelection = 3 Or lboSelection = 4 Or lboSelection = 5) 'Is Not Loopback on CEPT Transmit Output E1 or T1

                    ' This depends only on the output tag; the port type is not checked.
                    LboPortA.valrevexDisableText = (lboSelection = 1) 'Remove Equalization If LBO Equals Invert

                Case 2
                    portSelection = PortBType.ValueTag(PortBType.Text)
                    lboSelection = PortBOutType.ValueTag(PortBOutType.Text)
                    FrameFormatPortB.valrevexDisableText = Not (portSelection = 3 Or lboSelection = 4) 'Is Not LBO Interface (Port B) then grey Frame Format
                    LineCodePortB.valrevexDisableText = Not (portSelection = 3 Or lboSelection = 4 Or lboSelection = 5) 'Is Not Loopback on CEPT Transmit Output E1 or T1

                    LboPortB.valrevexDisableText = (lboSelection = 1) 'Remove Equalization If LBO Equals Invert
            End Select


        Catch ex As Exception
            TransferError(ex, Name & ".UpdateT1InterfaceFrameAndLineCode")
        End Try
    End Sub


    ''' <summary>
    ''' This reads the line-code greying that UpdateT1InterfaceFrameAndLineCode sets. Run that
    ''' method first for the same port, or the violation controls follow a stale state.
    ''' </summary>
    Private Sub UpdateT1InterfaceViolationErrors(ByVal portNum As Integer)
        Try
            Dim portSelection As Integer = 0

            Select Case portNum
                Case 1
                    'CHECK IF LINECODE IS DISABLE AND DISABLE CONTROLS ACCORDINGLY
                    If LineCodePortA.valrevexDisableText Then
                        BPViolationsPortA.valrevexDisableText = True
                        CViolationsPortA.valrevexDisableText = True
                    Else
                        If PortAType.ValueTag(PortAType.Text) = 3 Then
                            portSelection = LineCodePortA.ValueTag(LineCodePortA.Text)
                            ' Tag 2 greys bipolar violations and tag 1 greys code violations.
                            ' Any other line-code tag leaves both active.
                            BPViolationsPortA.valrevexDisableText = (portSelection = 2) 'Is Not AMI (Port A) then grey Bipolar Violations
                            CViolationsPortA.valrevexDisableText = (portSelection = 1) 'Is Not Hdb3 (Port A) then grey CRC Errors
                        Else
                            BPViolationsPortA.valrevexDisableText = True
                            CViolationsPortA.valrevexDisableText = True
                        End If
                    End If

                Case 2
                    'CHECK IF LINECODE IS DISABLE AND DISABLE CONTROLS ACCORDINGLY
                    If LineCodePortB.valrevexDisableText Then
                        BPViolationsPortB.valrevexDisableText = True
                        CViolationsPortB.valrevexDisableText = True
                    Else
                        If PortBType.ValueTag(PortBType.Text) = 3 Then
                            portSelection = LineCodePortB.ValueTag(LineCodePortB.Text)
                            BPViolationsPortB.valrevexDisableText = (portSelection = 2) 'Is Not AMI (Port B) then grey Bipolar Violations
                            CViolationsPortB.valrevexDisableText = (portSelection = 1) 'Is Not Hdb3 (Port B) then grey CRC Errors
                        Else
                            BPViolationsPortB.valrevexDisableText = True
                            CViolationsPortB.valrevexDisableText = True
                        End If
                    End If

            End Select

        Catch ex As Exception
            TransferError(ex, Name & ".UpdateT1InterfaceViolationErrors")
        End Try
    End Sub

    Private Sub UpdateT1InterfaceOtherControls(ByVal portNum As Integer)
        Try
            Dim disableItem As Boolean = False
            Dim portSelection As Integer = 0

            Select Case portNum
                Case 1
                    'Remember the synchronous mode value in Interface Modes
                    portSelection = FrameFormatPortA.ValueTag(FrameFormatPortA.Text)

                    'Disable Port A Show Side Bits DS-1/Ch-1/Fr-4
                    disableItem = Not (PortAType.ValueTag(PortAType.Text) = 3) 'Not = T1/SF -> Disable
                    ' The frame format choice is read even while frame format is greyed, so an
                    ' old selection still decides this control. It is active only when both
                    ' the port type tag and the frame format tag are 3.
                    BocinPortA.valrevexDisableText = disableItem Or Not (portSelection = 3) 'Is Not T1 DM (Port A) then grey First OS

                    FOSErrorsPortA.valrevexDisableText = disableItem
                    StatusPortA.valrevexDisableText = disableItem

                Case 2
                    'Remember the synchronous mode value in Interface Modes
                    portSelection = FrameFormatPortB.ValueTag(FrameFormatPortB.Text)

                    'Disable Port B Show Side Bits DS-1/Ch-1/Fr-4
                    disableItem = Not (PortBType.ValueTag(PortBType.Text) = 3) 'Not = T1/SF -> Disable
                    BocinPortB.valrevexDisableText = disableItem Or Not (portSelection = 3) 'Is Not T1 DM (Port B) then grey First OS

                    FOSErrorsPortB.valrevexDisableText = disableItem
                    StatusPortB.valrevexDisableText = disableItem

            End Select

        Catch ex As Exception
            TransferError(ex, Name & ".UpdateT1InterfaceOtherControls")
        End Try
    End Sub

End Class
