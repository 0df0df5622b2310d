' Keeps the Eth100 screen's controls consistent with the chosen topology, line port mode and slot
' count, and drives the left and right H4 transmit test settings. Topology_SelectedValueChanged
' greys out the left or right column, then calls the far-end, bit-error-rate and line-port-mode
' handlers directly with Nothing arguments so their derived text and colours are recomputed.
' Owner-drawn lists paint an item orange when it conflicts with another current selection. All
' state passes through control Text, valrevexDisableText and the increment buttons' Tag values,
' and most handlers swallow exceptions.
Option Explicit On
Option Strict On

Imports System.ComponentModel
Imports System.Drawing.Printing
Imports ValrevexControls

#Region " Eth100 Events:" 'Enable VB.Net code editor block collapse

Partial Public Class Eth100
    Inherits UnitBaseControl

    ''' <summary>
    ''' A Topology1 text containing "-L" disables MacRight, one containing "-R" disables MacLeft,
    ''' and "Off" disables both.
    ''' </summary>
    Private Sub Topology1_TextChanged(sender As Object, e As EventArgs) Handles Topology1.TextChanged
        Try
            MacRight.valrevexDisableText = (Topology1.Text.IndexOf("-L") > -1) Or (Topology1.Text = "Off")
            MacLeft.valrevexDisableText = (Topology1.Text.IndexOf("-R") > -1) Or (Topology1.Text = "Off")
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Topology1_TextChanged")
        End Try
    End Sub

    Private Sub FrameMode_TextChanged(sender As Object, e As EventArgs) Handles FrameMode.TextChanged
        Try
            If (FrameMode.Text = "") Then Exit Sub
        Catch ex As Exception
            TransferError(ex, Me.Name & ".FrameMode_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Has no Handles clause; in this file it runs only when NumSlots_SelectedValueChanged or
    ''' Topology_SelectedValueChanged calls it, so BerL is refreshed after a span count or topology
    ''' change.
    ''' </summary>
    Private Sub Lber_TextChanged(sender As Object, e As EventArgs)
        Try
            ' The left side counts as inactive under the same test Topology_SelectedValueChanged
            ' uses for LeftOff, so BerL shows "-" whenever the left column is greyed out.
            If (Topology.Text.IndexOf("Off") >= 0) Or (Topology.Text.IndexOf("-R") >= 0) Then
                BerL.Text = "-"
                Exit Sub
            End If

            If (Lber.Text = "") OrElse (Lber.Text = "-") Then
                BerL.Text = "-"

            Else
                Dim NumSpans = 0
                ' NumSpans stays 0 when NumSlots is empty; the branches below treat any value
                ' under 1 as "no division by spans".
                If (NumSlots.Text <> "") Then NumSpans = NumSlots.ValueTag(NumSlots.Text)
                ' In SPE mode, or with exactly one span, the rate is never divided by the span
                ' count.
                Dim SPEmode As Boolean = (LinePortMode.Text.IndexOf("SPE") >= 0) Or (NumSpans = 1)

                ' A non-numeric Lber text makes CInt throw, and the error is routed to
                ' TransferError with BerL left unchanged.
                Dim val = CInt(Lber.Text)
                ' A count below 1 shows an upper bound instead of a rate; for example, with 4
                ' spans outside SPE mode, 1e-6 / 4 = 2.5e-7 and the "0.0 e-0" format gives "< 2.5
                ' e-7".
                If (val < 1) Then
                    If SPEmode Then
                        BerL.Text = "< 1.0 e-6"
                    ElseIf (NumSpans < 1) Then
                        BerL.Text = "< " & Format(1.0 / 1.0e+06, "0.0 e-0")
                    Else
                        BerL.Text = "< " & Format(1.0 / 1.0e+06 / NumSpans, "0.0 e-0")
                    End If
                ElseIf SPEmode Then
                    ' Each counted error is worth 4e-8; for example, val = 5 gives 2e-7, shown as
                    ' "2.0 e-7".
                    BerL.Text = Format(val * 4.0e-08, "0.0 e-0")
                ElseIf (NumSpans < 1) Then
                    BerL.Text = Format(val * 4.0e-08, "0.0 e-0")
                Else
                    ' For example, val = 5 with 4 spans gives 5 * 4e-8 / 4 = 5e-8, shown as "5.0
                    ' e-8".
                    BerL.Text = Format(val * 4.0e-08 / NumSpans, "0.0 e-0")
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Lber_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of Lber_TextChanged for the right side: "-L" in Topology, not "-R", marks this side
    ''' inactive.
    ''' </summary>
    Private Sub Rber_TextChanged(sender As Object, e As EventArgs)
        Try
            If (Topology.Text.IndexOf("Off") >= 0) Or (Topology.Text.IndexOf("-L") >= 0) Then
                BerR.Text = "-"
                Exit Sub
            End If

            If (Rber.Text = "") OrElse (Rber.Text = "-") Then
                BerR.Text = "-"

            Else
                Dim NumSpans = 0
                If (NumSlots.Text <> "") Then NumSpans = NumSlots.ValueTag(NumSlots.Text)
                Dim SPEmode As Boolean = (LinePortMode.Text.IndexOf("SPE") >= 0) Or (NumSpans = 1)

                Dim val = CInt(Rber.Text)
                If (val < 1) Then
                    If SPEmode Then
                        BerR.Text = "< 1.0 e-6"
                    ElseIf (NumSpans < 1) Then
                        BerR.Text = "< " & Format(1.0 / 1.0e+06, "0.0 e-0")
                    Else
                        BerR.Text = "< " & Format(1.0 / 1.0e+06 / NumSpans, "0.0 e-0")
                    End If
                ElseIf SPEmode Then
                    BerR.Text = Format(val * 4.0e-08, "0.0 e-0")
                ElseIf (NumSpans < 1) Then
                    BerR.Text = Format(val * 4.0e-08, "0.0 e-0")
                Else
                    BerR.Text = Format(val * 4.0e-08 / NumSpans, "0.0 e-0")
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Rber_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' The span count is a divisor in both BER texts, so both are recomputed; any exception is
    ''' discarded.
    ''' </summary>
    Private Sub NumSlots_SelectedValueChanged(sender As Object, e As EventArgs) Handles NumSlots.SelectedValueChanged
        Try
            Lber_TextChanged(Nothing, Nothing)
            Rber_TextChanged(Nothing, Nothing)

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Colours the FarL indicator from the left far-end state: "Break" is red, "Local (R)" is lime
    ''' only on a Ring topology, and "End" is lime only on a Linear or "-L" topology. Every other
    ''' text, including "-", keeps the default control colour.
    ''' </summary>
    Private Sub FarLeft_TextChanged(sender As Object, e As EventArgs) Handles FarLeft.TextChanged
        Try
            Dim BackClr As Color = SystemColors.Control

            ' R-to-L latency readings apply only when the topology is a ring and the left far end
            ' reports a Local state.
            Dim RingOff = (Topology.Text.IndexOf("Ring") < 0) Or (FarLeft.Text.IndexOf("Local") < 0)
            LatencyRL.valrevexDisableText = RingOff
            LatencyPkRL.valrevexDisableText = RingOff

            Select Case FarLeft.Text
                Case "Break" : BackClr = Color.Red
                Case "Local (R)" : If (Topology.Text.IndexOf("Ring") >= 0) Then BackClr = Color.Lime Else BackClr = Color.Red
                Case "End" : If (Topology.Text.IndexOf("Linear") >= 0) Or (Topology.Text.IndexOf("-L") >= 0) Then BackClr = Color.Lime Else BackClr = Color.Red
                Case "-" : BackClr = SystemColors.Control
                Case Else : BackClr = SystemColors.Control
            End Select
            FarL.Text = FarLeft.Text
            FarL.BackColor = BackClr
        Catch
            'ignore errors during creation
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of FarLeft_TextChanged: it checks for "Local (L)", accepts "End" on Linear or "-R"
    ''' topologies, and drives the L-to-R latency fields.
    ''' </summary>
    Private Sub FarRight_TextChanged(sender As Object, e As EventArgs) Handles FarRight.TextChanged
        Try
            Dim BackClr As Color = SystemColors.Control

            Dim RingOff = (Topology.Text.IndexOf("Ring") < 0) Or (FarRight.Text.IndexOf("Local") < 0)
            LatencyLR.valrevexDisableText = RingOff
            LatencyPkLR.valrevexDisableText = RingOff

            Select Case FarRight.Text
                Case "Break" : BackClr = Color.Red
                Case "Local (L)" : If (Topology.Text.IndexOf("Ring") >= 0) Then BackClr = Color.Lime Else BackClr = Color.Red
                Case "End" : If (Topology.Text.IndexOf("Linear") >= 0) Or (Topology.Text.IndexOf("-R") >= 0) Then BackClr = Color.Lime Else BackClr = Color.Red
                Case "-" : BackClr = SystemColors.Control
                Case Else : BackClr = SystemColors.Control
            End Select
            FarR.Text = FarRight.Text
            FarR.BackColor = BackClr
        Catch
            'ignore errors during creation
        End Try
    End Sub

    ''' <summary>
    ''' Greys out the whole left column when the topology is Off or "-R", and the right column when
    ''' it is Off or "-L". It then reruns the far-end, BER and line-port-mode handlers, because
    ''' their results depend on the topology text.
    ''' </summary>
    Private Sub Topology_SelectedValueChanged(sender As Object, e As EventArgs) Handles Topology.SelectedValueChanged
        Try
            Dim LeftOff = (Topology.Text.IndexOf("Off") >= 0) Or (Topology.Text.IndexOf("-R") >= 0)
            HopsLeft.valrevexDisableText = LeftOff
            FarLeft.valrevexDisableText = LeftOff
            StatusL.valrevexDisableText = LeftOff
            Lcnt.valrevexDisableText = LeftOff
            LUseInAv.valrevexDisableText = LeftOff
            LUseInPk.valrevexDisableText = LeftOff
            LUseOutAv.valrevexDisableText = LeftOff
            LUseOutPk.valrevexDisableText = LeftOff
            Lring.valrevexDisableText = LeftOff
            Lnode.valrevexDisableText = LeftOff
            Ltype.valrevexDisableText = LeftOff
            ' Hides the left half of both traffic displays with the same flag that greys out the
            ' left fields.
            TrafficLeft(LeftOff)

            Dim RightOff = (Topology.Text.IndexOf("Off") >= 0) Or (Topology.Text.IndexOf("-L") >= 0)
            HopsRight.valrevexDisableText = RightOff
            FarRight.valrevexDisableText = RightOff
            StatusR.valrevexDisableText = RightOff
            Rcnt.valrevexDisableText = RightOff
            RUseInAv.valrevexDisableText = RightOff
            RUseInPk.valrevexDisableText = RightOff
            RUseOutAv.valrevexDisableText = RightOff
            RUseOutPk.valrevexDisableText = RightOff
            Rring.valrevexDisableText = RightOff
            Rnode.valrevexDisableText = RightOff
            Rtype.valrevexDisableText = RightOff
            TrafficRight(RightOff)

            Dim RingOff = (Topology.Text.IndexOf("Ring") < 0)
            LatencyLR.valrevexDisableText = RingOff Or (FarLeft.Text.IndexOf("Local") < 0)
            LatencyRL.valrevexDisableText = RingOff Or (FarRight.Text.IndexOf("Local") < 0)
            LatencyPkLR.valrevexDisableText = LatencyLR.valrevexDisableText
            LatencyPkRL.valrevexDisableText = LatencyRL.valrevexDisableText

            ' Called after the column flags are set, so the far-end colours and latency flags
            ' reflect the new topology.
            FarLeft_TextChanged(Nothing, Nothing)
            FarRight_TextChanged(Nothing, Nothing)

            Lber_TextChanged(Nothing, Nothing)
            Rber_TextChanged(Nothing, Nothing)

            LinePortMode_SelectedValueChanged(Nothing, Nothing)
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Paints a LinePortMode item orange when the number parsed from the end of its text is smaller
    ''' than the span count from NumSlots. For example, an item ending in "4" with a span count of 6
    ''' is orange, while an item with no recognised ending counts as 1 and is always black.
    ''' </summary>
    Private Sub LinePortMode_DrawItem(sender As Object, e As DrawItemEventArgs) Handles LinePortMode.DrawItem
        Dim sbrush As Brush
        Try
            Dim LineSpeed As String = CStr(LinePortMode.Items(e.Index))
            Dim OpsNum As Integer
            ' The checks run in a fixed order; a text ending in "12" fails the "3", "4" and "6"
            ' tests, because it ends in "2", before it matches the last test.
            If LineSpeed.EndsWith("3") Then
                OpsNum = 3
            ElseIf LineSpeed.EndsWith("4") Then
                OpsNum = 4
            ElseIf LineSpeed.EndsWith("6") Then
                OpsNum = 6
            ElseIf LineSpeed.EndsWith("12") Then
                OpsNum = 12
            Else
                OpsNum = 1
            End If

            Dim NumSpans As Integer
            If (OpsNum = 1) Then
                NumSpans = 1
            Else
                NumSpans = 1
                ' NumSlots texts of "-" or "" leave the span count at 1, so no item is flagged.
                If (NumSlots.Text <> "-") And (NumSlots.Text <> "") Then NumSpans = NumSlots.ValueTag(NumSlots.Text)
            End If
            If OpsNum < NumSpans Then
                sbrush = Brushes.Orange
            Else
                sbrush = Brushes.Black
            End If

            ' When the list is empty, e.Index is -1 and Items(-1) throws earlier, so nothing is
            ' drawn for that call.
            e.DrawBackground()
            e.Graphics.DrawString(CStr(LinePortMode.Items(e.Index)), e.Font, sbrush, New RectangleF(e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height))
            e.DrawFocusRectangle()
        Catch
            'ignore errors during creation
        End Try
    End Sub

    ''' <summary>
    ''' Same rule as LinePortMode_DrawItem, applied to LinePortMode1 items and still compared
    ''' against the span count from NumSlots.
    ''' </summary>
    Private Sub LinePortMode1_DrawItem(sender As Object, e As DrawItemEventArgs) Handles LinePortMode1.DrawItem
        Dim sbrush As Brush
        Try
            Dim LineSpeed As String = CStr(LinePortMode1.Items(e.Index))
            Dim OpsNum As Integer
            If LineSpeed.EndsWith("3") Then
                OpsNum = 3
            ElseIf LineSpeed.EndsWith("4") Then
                OpsNum = 4
            ElseIf LineSpeed.EndsWith("6") Then
                OpsNum = 6
            ElseIf LineSpeed.EndsWith("12") Then
                OpsNum = 12
            Else
                OpsNum = 1
            End If

            Dim NumSpans As Integer
            If (OpsNum = 1) Then
                NumSpans = 1
            Else
                NumSpans = 1
                If (NumSlots.Text <> "-") And (NumSlots.Text <> "") Then NumSpans = NumSlots.ValueTag(NumSlots.Text)
            End If
            If OpsNum < NumSpans Then
                sbrush = Brushes.Orange
            Else
                sbrush = Brushes.Black
            End If

            e.DrawBackground()
            e.Graphics.DrawString(CStr(LinePortMode1.Items(e.Index)), e.Font, sbrush, New RectangleF(e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height))
            e.DrawFocusRectangle()
        Catch
            'ignore errors during creation
        End Try
    End Sub

    ''' <summary>
    ''' Paints a NumSlots item orange when its numeric value exceeds the number at the end of the
    ''' current LinePortMode text, or exceeds 12 (1 + Slots &gt; 13). For example, with LinePortMode
    ''' ending in "4", item "6" is orange and item "3" is black.
    ''' </summary>
    Private Sub NumSlots_DrawItem(sender As Object, e As DrawItemEventArgs) Handles NumSlots.DrawItem
        Dim sbrush As Brush
        Try

            Dim LineSpeed As String = LinePortMode.Text
            Dim OpsNum As Integer
            If LineSpeed.EndsWith("3") Then
                OpsNum = 3
            ElseIf LineSpeed.EndsWith("4") Then
                OpsNum = 4
            ElseIf LineSpeed.EndsWith("6") Then
                OpsNum = 6
            ElseIf LineSpeed.EndsWith("12") Then
                OpsNum = 12
            Else
                OpsNum = 1
            End If

            Dim NumSpans As Integer
            Dim Slots As Integer
            ' When the line mode carries no recognised number, Slots is forced to 1, so every item
            ' is drawn black.
            If (OpsNum = 1) Then
                NumSpans = 1
                Slots = 1
            Else
                NumSpans = 1
                LineSpeed = CStr(NumSlots.Items(e.Index))
                ' A non-numeric item makes CInt throw, and that item is not drawn.
                Slots = CInt(LineSpeed)
            End If
            If (Slots > OpsNum) Or (NumSpans + Slots > 13) Then
                sbrush = Brushes.Orange
            Else
                sbrush = Brushes.Black
            End If

            e.DrawBackground()
            e.Graphics.DrawString(CStr(NumSlots.Items(e.Index)), e.Font, sbrush, New RectangleF(e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height))
            e.DrawFocusRectangle()
        Catch
            'ignore errors during creation
        End Try
    End Sub

    ''' <summary>
    ''' Paints a PeakRatePeriod item orange when its period is longer than the PeakValid period.
    ''' Each text is ranked as 100 * unit code (sec=1 to mo=5) plus its leading count, so "5 min" is
    ''' 205: "10 min" (210) is orange and "30 sec" (130) is black.
    ''' </summary>
    Private Sub PeakRatePeriod_DrawItem(sender As Object, e As DrawItemEventArgs) Handles PeakRatePeriod.DrawItem
        Dim sbrush As Brush
        Try
            Dim IntervalType As Integer 'sec min hr day mo
            Dim Interval As Integer
            If PeakValid.Text.EndsWith(" sec") Then
                IntervalType = 1
            ElseIf PeakValid.Text.EndsWith(" min") Then
                IntervalType = 2
            ElseIf PeakValid.Text.EndsWith(" hr") Or PeakValid.Text.EndsWith(" hrs") Then
                IntervalType = 3
            ElseIf PeakValid.Text.EndsWith(" day") Or PeakValid.Text.EndsWith(" days") Then
                IntervalType = 4
            ElseIf PeakValid.Text.EndsWith("mo") Then
                IntervalType = 5
            End If
            ' A leading count other than 1, 2, 5, 10 or 30, or an unrecognised unit, leaves that
            ' part of the rank at 0.
            If PeakValid.Text.StartsWith("1 ") Then
                Interval = 1
            ElseIf PeakValid.Text.StartsWith("2 ") Then
                Interval = 2
            ElseIf PeakValid.Text.StartsWith("5 ") Then
                Interval = 5
            ElseIf PeakValid.Text.StartsWith("10 ") Then
                Interval = 10
            ElseIf PeakValid.Text.StartsWith("30 ") Then
                Interval = 30
            End If

            Dim OpsClock As String
            Dim RateType As Integer
            Dim Rate As Integer
            OpsClock = CStr(PeakRatePeriod.Items(e.Index))
            If OpsClock.EndsWith(" sec") Then
                RateType = 1
            ElseIf OpsClock.EndsWith(" min") Then
                RateType = 2
            ElseIf OpsClock.EndsWith(" hr") Or OpsClock.EndsWith(" hrs") Then
                RateType = 3
            ElseIf OpsClock.EndsWith(" day") Or OpsClock.EndsWith(" days") Then
                RateType = 4
            ElseIf OpsClock.EndsWith("mo") Then
                RateType = 5
            End If
            If OpsClock.StartsWith("1 ") Then
                Rate = 1
            ElseIf OpsClock.StartsWith("2 ") Then
                Rate = 2
            ElseIf OpsClock.StartsWith("5 ") Then
                Rate = 5
            ElseIf OpsClock.StartsWith("10 ") Then
                Rate = 10
            ElseIf OpsClock.StartsWith("30 ") Then
                Rate = 30
            End If
            If (100 * RateType + Rate > 100 * IntervalType + Interval) Then
                sbrush = Brushes.Orange
            Else
                sbrush = Brushes.Black
            End If

            e.DrawBackground()
            e.Graphics.DrawString(CStr(PeakRatePeriod.Items(e.Index)), e.Font, sbrush, New RectangleF(e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height))
            e.DrawFocusRectangle()
        Catch
            'ignore errors during creation
        End Try
    End Sub

    ''' <summary>
    ''' Shows or hides the left half of the passed-traffic and lost-traffic displays; Disabled =
    ''' True hides it.
    ''' </summary>
    Private Sub TrafficLeft(ByVal Disabled As Boolean)
        Try
            ValrevexQTraffPassed1.valrevexShowLeft = Not Disabled
            ValrevexQTraffLost1.valrevexShowLeft = Not Disabled
        Catch
            'ignore errors during creation
        End Try
    End Sub

    Private Sub TrafficRight(ByVal Disabled As Boolean)
        Try
            ValrevexQTraffPassed1.valrevexShowRight = Not Disabled
            ValrevexQTraffLost1.valrevexShowRight = Not Disabled
        Catch
            'ignore errors during creation
        End Try
    End Sub


    ''' <summary>
    ''' These mouse handlers show a hint in lblHelp while the pointer is over an H4 increment button
    ''' and clear it when the pointer leaves.
    ''' </summary>
    Private Sub cmdIncH4L_MouseEnter(sender As Object, e As EventArgs) Handles cmdIncH4L.MouseEnter
        Try
            lblHelp.Text = "Click to increment the most significant nibble of the Left H4 Xmt Test setting"
        Catch
            'ignore errors during creation
        End Try
    End Sub

    Private Sub cmdIncH4R_MouseEnter(sender As Object, e As EventArgs) Handles cmdIncH4R.MouseEnter
        Try
            lblHelp.Text = "Click to increment the most significant nibble of the Right H4 Xmt Test setting"
        Catch
            'ignore errors during creation
        End Try
    End Sub

    Private Sub cmdIncH4L_MouseLeave(sender As Object, e As EventArgs) Handles cmdIncH4L.MouseLeave
        Try
            lblHelp.Text = ""
        Catch
            'ignore errors during creation
        End Try
    End Sub

    Private Sub cmdIncH4R_MouseLeave(sender As Object, e As EventArgs) Handles cmdIncH4R.MouseLeave
        Try
            lblHelp.Text = ""
        Catch
            'ignore errors during creation
        End Try
    End Sub

    ''' <summary>
    ''' The button's Tag holds the current XmtH4L index and cycles through 0 to 14 before wrapping
    ''' to 0. A Tag of Nothing converts to 0, so the first click selects index 1.
    ''' </summary>
    Private Sub cmdIncH4L_Click(sender As Object, e As EventArgs) Handles cmdIncH4L.Click
        Try
            If (CInt(cmdIncH4L.Tag) < 14) Then
                cmdIncH4L.Tag = CInt(cmdIncH4L.Tag) + 1
            Else
                cmdIncH4L.Tag = 0
            End If
            ' A changed selection raises XmtH4L_SelectedValueChanged, which writes the index back
            ' to Tag. An index past the end of the list throws, and the exception is discarded.
            XmtH4L.SelectedIndex = CInt(cmdIncH4L.Tag)

        Catch
            'ignore errors during creation
        End Try
    End Sub

    ''' <summary>
    ''' Same cycle for the right side, driving XmtH4R.
    ''' </summary>
    Private Sub cmdIncH4R_Click(sender As Object, e As EventArgs) Handles cmdIncH4R.Click
        Try
            If (CInt(cmdIncH4R.Tag) < 14) Then
                cmdIncH4R.Tag = CInt(cmdIncH4R.Tag) + 1
            Else
                cmdIncH4R.Tag = 0
            End If
            XmtH4R.SelectedIndex = CInt(cmdIncH4R.Tag)

        Catch
            'ignore errors during creation
        End Try
    End Sub

    ''' <summary>
    ''' Turns the first character of the selected text into a high nibble and fills the six XmtH4L
    ''' fields with consecutive values. For example, a text starting with "E" gives &amp;HE0 (224),
    ''' so the fields read E0 through E5. A field whose matching RcvH4L control is disabled shows
    ''' "-" instead.
    ''' </summary>
    Private Sub XmtH4L_SelectedValueChanged(sender As Object, e As EventArgs) Handles XmtH4L.SelectedValueChanged
        Try
            'ignore initialization
            If (XmtH4L.Text = "") Then Exit Sub

            Dim ValueH4L As Integer
            ' A first character that is not a hex digit makes CInt throw, and the error goes to
            ' TransferError.
            If (XmtH4L.Text = "0x") Then ValueH4L = 0 Else ValueH4L = CInt("&h" & XmtH4L.Text(0) & "0")
            ' Keeps the increment button's Tag in step with a selection made directly in the list,
            ' so the next click continues from that value.
            cmdIncH4L.Tag = XmtH4L.SelectedIndex

            If RcvH4L1.valrevexDisableText Then XmtH4L1.Text = "-" Else XmtH4L1.Text = Format(ValueH4L, "X2")
            If RcvH4L2.valrevexDisableText Then XmtH4L2.Text = "-" Else XmtH4L2.Text = Format(ValueH4L + 1, "X2")
            If RcvH4L3.valrevexDisableText Then XmtH4L3.Text = "-" Else XmtH4L3.Text = Format(ValueH4L + 2, "X2")
            If RcvH4L4.valrevexDisableText Then XmtH4L4.Text = "-" Else XmtH4L4.Text = Format(ValueH4L + 3, "X2")
            If RcvH4L5.valrevexDisableText Then XmtH4L5.Text = "-" Else XmtH4L5.Text = Format(ValueH4L + 4, "X2")
            If RcvH4L6.valrevexDisableText Then XmtH4L6.Text = "-" Else XmtH4L6.Text = Format(ValueH4L + 5, "X2")

            XmtH4L_BackColorChanged(Nothing, Nothing)

        Catch ex As Exception
            TransferError(ex, "H4L Value changed")
        End Try
    End Sub

End Class

#End Region
