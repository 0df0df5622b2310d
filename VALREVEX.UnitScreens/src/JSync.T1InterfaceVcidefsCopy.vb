' Sets which of the T1 counter and status displays for port A or port B are disabled, based on the
' port's type, line code and frame format selections. Each display's selected text is mapped to a
' numeric value through ValueTag and compared with the valrevex32Defs constants. A port number
' other than 1 or 2 matches no case and changes nothing. Any exception is passed to TransferError
' along with the method name instead of being thrown to the caller.
Imports VCIDEFS.DEFS
Imports VCIDEFS.valrevexObjects.EventLogMessageType
Imports VCIDEFS.valrevexObjects
Imports VCIDEFS.idefs
Imports VCIDEFS.valrevex32Defs
Imports VCIDEFS
Imports VALREVEX.VALREVEX.valrevexTxIDEFS
Imports VALREVEX.VALREVEX.valrevexDEFS

Partial Public Class JSync
    Inherits UnitBaseControl

#Region " Private methods "

    ''' <summary>
    ''' Disables the two violation counters of one port according to its line code, so that at most
    ''' one of them is active on a T1 port.
    ''' </summary>
    Private Sub UpdateT1InterfaceViolationErrors(ByVal portNum As Integer)
        Try
            Dim LC As Integer

            Select Case portNum
                Case 1
                    ' When the line code display is itself disabled, its value is not read, and
                    ' both counters are disabled.
                    If (LineCodePortA.valrevexDisableText) Then
                        BPViolationsPortA.valrevexDisableText = True
                        CViolationsPortA.valrevexDisableText = True
                        Exit Select
                    End If

                    Dim Ptype As Integer = PortAType.ValueTag(PortAType.Text)
                    If (Ptype = valrevex32Defs.PortTypes.T1) Then
                        LC = LineCodePortA.ValueTag(LineCodePortA.Text)
                        ' For example, on a T1 port with B8ZS the BPViolations display is disabled
                        ' and CViolations stays enabled; a line code that is neither B8ZS nor AMI
                        ' leaves both enabled.
                        BPViolationsPortA.valrevexDisableText = (LC = valrevex32Defs.LineCodes.B8ZS)
                        CViolationsPortA.valrevexDisableText = (LC = valrevex32Defs.LineCodes.AMI)
                    Else
                        ' On a port that is not T1, neither counter is used.
                        BPViolationsPortA.valrevexDisableText = True
                        CViolationsPortA.valrevexDisableText = True
                    End If

                Case 2
                    If (LineCodePortB.valrevexDisableText) Then
                        BPViolationsPortB.valrevexDisableText = True
                        CViolationsPortB.valrevexDisableText = True
                    Else
                        Dim Ptype As Integer = PortBType.ValueTag(PortBType.Text)
                        If (Ptype = valrevex32Defs.PortTypes.T1) Then
                            LC = LineCodePortB.ValueTag(LineCodePortB.Text)
                            BPViolationsPortB.valrevexDisableText = (LC = valrevex32Defs.LineCodes.B8ZS)
                            CViolationsPortB.valrevexDisableText = (LC = valrevex32Defs.LineCodes.AMI)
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

    ''' <summary>
    ''' Disables the Bocin, FOSErrors and Status displays of one port when that port is not T1.
    ''' </summary>
    Private Sub UpdateT1InterfaceOtherControls(ByVal portNum As Integer)
        Try
            Dim disable As Boolean = False
            Dim Format As Integer = 0

            Select Case portNum
                Case 1
                    Format = FrameFormatPortA.ValueTag(FrameFormatPortA.Text)

                    disable = Not (PortAType.ValueTag(PortAType.Text) = valrevex32Defs.PortTypes.T1)

                    ' Bocin is enabled only when the port is T1 and the frame format is ESF, so a
                    ' T1 port with any other format still has it disabled.
                    BocinPortA.valrevexDisableText = disable Or (Not Format = valrevex32Defs.FrameFormats.ESF)

                    FOSErrorsPortA.valrevexDisableText = disable
                    StatusPortA.valrevexDisableText = disable

                Case 2
                    Format = FrameFormatPortB.ValueTag(FrameFormatPortB.Text)

                    disable = Not (PortBType.ValueTag(PortBType.Text) = valrevex32Defs.PortTypes.T1)
                    BocinPortB.valrevexDisableText = disable Or (Not Format = valrevex32Defs.FrameFormats.ESF)

                    FOSErrorsPortB.valrevexDisableText = disable
                    StatusPortB.valrevexDisableText = disable

            End Select

        Catch ex As Exception
            TransferError(ex, Name & ".UpdateT1InterfaceOtherControls")
        End Try
    End Sub

#End Region

End Class
