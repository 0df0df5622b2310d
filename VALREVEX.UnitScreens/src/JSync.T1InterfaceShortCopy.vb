' Sets the valrevexDisableText flag on each port's dependent controls from that port's type, line
' code and frame format selections. Each method takes a port number: 1 for port A, 2 for port B.
' Any other number leaves every control unchanged. Exceptions go to TransferError, tagged with the
' method name, instead of being raised.
Imports System.Windows.Forms
Partial Public Class JSync
    Inherits UnitBaseControl

    Private Sub UpdateT1InterfaceViolationErrors(ByVal portNum As Integer)
        Try
            Dim lineCode As Integer = 0
            Select Case portNum
                Case 1
                    ' When the line code control is itself flagged, both violation controls are
                    ' flagged too, whatever the port type.
                    If LineCodePortA.valrevexDisableText Then
                        BPViolationsPortA.valrevexDisableText = True
                        CViolationsPortA.valrevexDisableText = True
                    ElseIf PortAType.ValueTag(PortAType.Text) = 3 Then
                        ' Only port type tag 3 lets the line code decide. Tag 2 flags BPViolations
                        ' and clears CViolations, tag 1 does the reverse, and any other tag clears
                        ' both. For example, tag 1 gives BP False and C True.
                        lineCode = LineCodePortA.ValueTag(LineCodePortA.Text)
                        BPViolationsPortA.valrevexDisableText = (lineCode = 2)
                        CViolationsPortA.valrevexDisableText = (lineCode = 1)
                    Else
                        BPViolationsPortA.valrevexDisableText = True
                        CViolationsPortA.valrevexDisableText = True
                    End If
                Case 2
                    ' Port B follows the same rules as port A, using its own controls.
                    If LineCodePortB.valrevexDisableText Then
                        BPViolationsPortB.valrevexDisableText = True
                        CViolationsPortB.valrevexDisableText = True
                    ElseIf PortBType.ValueTag(PortBType.Text) = 3 Then
                        lineCode = LineCodePortB.ValueTag(LineCodePortB.Text)
                        BPViolationsPortB.valrevexDisableText = (lineCode = 2)
                        CViolationsPortB.valrevexDisableText = (lineCode = 1)
                    Else
                        BPViolationsPortB.valrevexDisableText = True
                        CViolationsPortB.valrevexDisableText = True
                    End If
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".UpdateT1InterfaceViolationErrors")
        End Try
    End Sub

    Private Sub UpdateT1InterfaceOtherControls(ByVal portNum As Integer)
        Try
            Dim notT1 As Boolean = False
            Dim frameFormat As Integer = 0
            Select Case portNum
                Case 1
                    frameFormat = FrameFormatPortA.ValueTag(FrameFormatPortA.Text)
                    ' Bocin is flagged unless both the port type tag and the frame format tag are
                    ' 3. Type 3 with format 2 gives True. FOSErrors and Status follow the port
                    ' type alone.
                    notT1 = Not (PortAType.ValueTag(PortAType.Text) = 3)
                    BocinPortA.valrevexDisableText = notT1 Or Not (frameFormat = 3)
                    FOSErrorsPortA.valrevexDisableText = notT1
                    StatusPortA.valrevexDisableText = notT1
                Case 2
                    frameFormat = FrameFormatPortB.ValueTag(FrameFormatPortB.Text)
                    notT1 = Not (PortBType.ValueTag(PortBType.Text) = 3)
                    BocinPortB.valrevexDisableText = notT1 Or Not (frameFormat = 3)
                    FOSErrorsPortB.valrevexDisableText = notT1
                    StatusPortB.valrevexDisableText = notT1
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".UpdateT1InterfaceOtherControls")
        End Try
    End Sub
End Class
