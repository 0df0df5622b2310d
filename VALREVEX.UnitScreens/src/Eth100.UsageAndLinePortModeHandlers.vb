' Keeps the Eth100 usage readouts in step with the controls that drive them, converting each
' linear usage value into a companion percent text. The two mode buttons choose which of two
' control sets, linear (Mb/s) or percent, is visible. The line-side percents for left/right and
' in/out depend on the Topology and NumSlots texts, and the drop-side percents depend on
' alertPdlbrd and DropPortType. Whenever one of those inputs changes, its handler calls the
' affected TextChanged handlers directly with Nothing arguments. Changing a line port mode refills
' NumSlots from datapoint allowed values and then recomputes every line percent.
Imports System.Windows.Forms
Imports ValrevexControls
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Partial Public Class Eth100
    Inherits UnitBaseControl

#Region " Mouse Leave Events "

    ''' <summary>
    ''' Leaving the Usage-Out button blanks the help text, and any exception here is swallowed with
    ''' no report; in this file only the Out button has such a handler.
    ''' </summary>
    Private Sub btnUsageOutMode_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUsageOutMode.MouseLeave
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

#End Region

#Region " Usage Mode Buttons - To show 'Linear' or 'Percent' Usage Values "

    ''' <summary>
    ''' Swaps which six controls are visible for incoming usage, percent or Mb/s; the drop percents
    ''' are recomputed first so they already hold current values when they become visible.
    ''' </summary>
    Private Sub btnUsageInMode_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUsageInMode.CheckedChanged
        Try
            ' force an update of the percent values
            DropUseInAv_TextChanged(Nothing, Nothing)
            DropUseInPk_TextChanged(Nothing, Nothing)

            Dim isPercentVisible As Boolean

            ' The button's checked state alone decides the mode: checked shows the percent set and
            ' labels the button with %, unchecked shows the Mb/s set.
            If Me.btnUsageInMode.Checked Then
                Me.btnUsageInMode.Text = "Usage-IN - %"
                isPercentVisible = True
            Else
                Me.btnUsageInMode.Text = "Usage-IN - Mb/s"
                isPercentVisible = False
            End If

            ' the 'Pct' labels are invisible when the button is NOT checked
            ' the 'Linear' labels are visible when the the button is NOT checked

            Me.LUseInAvPct.Visible = isPercentVisible
            Me.LUseInPkPct.Visible = isPercentVisible
            Me.RUseInAvPct.Visible = isPercentVisible
            Me.RUseInPkPct.Visible = isPercentVisible
            Me.DropUseInAvPct.Visible = isPercentVisible
            Me.DropUseInPkPct.Visible = isPercentVisible

            Me.LUseInAv.Visible = Not isPercentVisible
            Me.LUseInPk.Visible = Not isPercentVisible
            Me.RUseInAv.Visible = Not isPercentVisible
            Me.RUseInPk.Visible = Not isPercentVisible
            Me.DropUseInAv.Visible = Not isPercentVisible
            Me.DropUseInPk.Visible = Not isPercentVisible

        Catch er As Exception
            TransferError(er, Me.Name & ".btnUsageInMode_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of the Usage-IN handler for outgoing usage, working on the Out controls and the two
    ''' outgoing drop percents.
    ''' </summary>
    Private Sub btnUsageOutMode_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUsageOutMode.CheckedChanged
        Try
            ' force an update of the percent values
            DropUseOutAv_TextChanged(Nothing, Nothing)
            DropUseOutPk_TextChanged(Nothing, Nothing)

            Dim isPercentVisible As Boolean

            If Me.btnUsageOutMode.Checked Then
                Me.btnUsageOutMode.Text = "Usage-Out - %"
                isPercentVisible = True
            Else
                Me.btnUsageOutMode.Text = "Usage-Out - Mb/s"
                isPercentVisible = False
            End If

            ' the 'Pct' labels are invisible when the button is NOT checked
            ' the 'Linear' labels are visible when the the button is NOT checked

            Me.LUseOutAvPct.Visible = isPercentVisible
            Me.LUseOutPkPct.Visible = isPercentVisible
            Me.RUseOutAvPct.Visible = isPercentVisible
            Me.RUseOutPkPct.Visible = isPercentVisible
            Me.DropUseOutAvPct.Visible = isPercentVisible
            Me.DropUseOutPkPct.Visible = isPercentVisible

            Me.LUseOutAv.Visible = Not isPercentVisible
            Me.LUseOutPk.Visible = Not isPercentVisible
            Me.RUseOutAv.Visible = Not isPercentVisible
            Me.RUseOutPk.Visible = Not isPercentVisible
            Me.DropUseOutAv.Visible = Not isPercentVisible
            Me.DropUseOutPk.Visible = Not isPercentVisible

        Catch er As Exception
            TransferError(er, Me.Name & ".btnUsageOutMode_CheckedChanged")
        End Try
    End Sub

#End Region

#Region " Line Usage - STS - Percent Formatting "
    ''' <summary>
    ''' Has no Handles clause; in this file it runs only when NumSlots_TextChanged calls it. It
    ''' writes the left incoming-average percent as the linear value times 2 divided by the NumSlots
    ''' ValueTag, e.g. text 30 with ValueTag 4 gives v = 0.5 and shows 15.00.
    ''' </summary>
    Private Sub LUseInAv_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' An empty or dash linear value shows "--", which differs from the single "-" used
            ' below when the side does not apply to the topology.
            If LUseInAv.Text = "" Or LUseInAv.Text = "-" Then
                LUseInAvPct.Text = "--"
                Return
            End If

            ' The left side counts only when the Topology text contains neither "Off" nor "-R";
            ' for example a text ending "-R" makes this percent "-".
            Dim isSpe As Boolean = ((Topology.Text.IndexOf("Off") < 0) And (Topology.Text.IndexOf("-R") < 0))
            If isSpe Then
                Dim v As Double = 2
                ' With no usable NumSlots text the factor stays 2, so a linear 30 shows 60.00.
                If NumSlots.Text <> "-" AndAlso NumSlots.Text <> "" Then
                    v = 2.0 / NumSlots.ValueTag(NumSlots.Text)
                End If
                ' The "##0.00" pattern always gives two decimals (0.5 becomes 0.50); CDbl throws
                ' on non-numeric text, which lands in the Catch.
                LUseInAvPct.Text = Format(CDbl(LUseInAv.Text) * v, "##0.00")
            Else
                LUseInAvPct.Text = "-"
            End If
        Catch ex As Exception
            ' A failed conversion leaves "--" rather than a stale percent before the error is
            ' passed on.
            LUseInAvPct.Text = "--"
            TransferError(ex, Me.Name & ".LUseInAv_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same rule as the left average but for the left incoming peak; it excludes topologies
    ''' containing "Off" or "-R".
    ''' </summary>
    Private Sub LUseInPk_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If LUseInPk.Text = "" Or LUseInPk.Text = "-" Then
                LUseInPkPct.Text = "--"
                Return
            End If

            Dim isSpe As Boolean = ((Topology.Text.IndexOf("Off") < 0) And (Topology.Text.IndexOf("-R") < 0))
            If isSpe Then
                Dim v As Double = 2
                If NumSlots.Text <> "-" AndAlso NumSlots.Text <> "" Then
                    v = 2.0 / NumSlots.ValueTag(NumSlots.Text)
                End If
                LUseInPkPct.Text = Format(CDbl(LUseInPk.Text) * v, "##0.00")
            Else
                LUseInPkPct.Text = "-"
            End If
        Catch ex As Exception
            LUseInPkPct.Text = "--"
            TransferError(ex, Me.Name & ".LUseInPk_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' The right side tests for "-L" instead of "-R", so a left-only topology blanks right percents
    ''' and vice versa.
    ''' </summary>
    Private Sub RUseInAv_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If RUseInAv.Text = "" Or RUseInAv.Text = "-" Then
                RUseInAvPct.Text = "--"
                Return
            End If

            Dim isSpe As Boolean = ((Topology.Text.IndexOf("Off") < 0) And (Topology.Text.IndexOf("-L") < 0))
            If isSpe Then
                Dim v As Double = 2
                If NumSlots.Text <> "-" AndAlso NumSlots.Text <> "" Then
                    v = 2.0 / NumSlots.ValueTag(NumSlots.Text)
                End If
                RUseInAvPct.Text = Format(CDbl(RUseInAv.Text) * v, "##0.00")
            Else
                RUseInAvPct.Text = "-"
            End If
        Catch ex As Exception
            RUseInAvPct.Text = "--"
            TransferError(ex, Me.Name & ".RUseInAv_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Right incoming peak, with the same "Off"/"-L" exclusion and the factor 2 divided by the
    ''' NumSlots ValueTag.
    ''' </summary>
    Private Sub RUseInPk_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If RUseInPk.Text = "" Or RUseInPk.Text = "-" Then
                RUseInPkPct.Text = "--"
                Return
            End If

            Dim isSPE As Boolean = ((Topology.Text.IndexOf("Off") < 0) And (Topology.Text.IndexOf("-L") < 0))
            If isSPE Then
                Dim v As Double = 2
                If NumSlots.Text <> "-" AndAlso NumSlots.Text <> "" Then
                    v = 2.0 / NumSlots.ValueTag(NumSlots.Text)
                End If
                RUseInPkPct.Text = Format(CDbl(RUseInPk.Text) * v, "##0.00")
            Else
                RUseInPkPct.Text = "-"
            End If
        Catch ex As Exception
            RUseInPkPct.Text = "--"
            TransferError(ex, Me.Name & ".RUseInPk_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Drop percents use a factor of 1 or 10 instead of the slot-based factor, e.g. 7.5 with
    ''' pyldIndex 5 and a port type lacking "100" shows 75.00.
    ''' </summary>
    Private Sub DropUseInAv_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DropUseInAv.TextChanged
        Try
            If DropUseInAv.Text = "" Or DropUseInAv.Text = "-" Then
                DropUseInAvPct.Text = "--"
                Return
            End If

            Dim nv As Double = 1
            Dim pyldIndex As Integer = 0
            ' When alertPdlbrd is Nothing, pyldIndex stays 0, so the factor stays 1.
            If (alertPdlbrd IsNot Nothing) Then pyldIndex = alertPdlbrd.ValueTag(alertPdlbrd.Value)
            ' Both conditions must hold for a factor of 10: a ValueTag index of 4 or more, and a
            ' DropPortType text with no "100" in it.
            If pyldIndex > 3 AndAlso DropPortType.Text.IndexOf("100") < 0 Then nv = 10
            DropUseInAvPct.Text = Format(CDbl(DropUseInAv.Text) * nv, "##0.00")

        Catch ex As Exception
            DropUseInAvPct.Text = "--"
            TransferError(ex, Me.Name & ".DropUseInAv_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Peak counterpart of the incoming drop average, with the same 1-or-10 factor rule.
    ''' </summary>
    Private Sub DropUseInPk_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DropUseInPk.TextChanged
        Try
            If DropUseInPk.Text = "" Or DropUseInPk.Text = "-" Then
                DropUseInPkPct.Text = "--"
                Return
            End If

            Dim nv As Double = 1
            Dim pyldIndex As Integer = 0
            If (alertPdlbrd IsNot Nothing) Then pyldIndex = alertPdlbrd.ValueTag(alertPdlbrd.Value)
            If pyldIndex > 3 AndAlso DropPortType.Text.IndexOf("100") < 0 Then nv = 10
            DropUseInPkPct.Text = Format(CDbl(DropUseInPk.Text) * nv, "##0.00")

        Catch ex As Exception
            DropUseInPkPct.Text = "--"
            TransferError(ex, Me.Name & ".DropUseInPk_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Left outgoing average, using the same "Off"/"-R" test and slot factor as the incoming side.
    ''' </summary>
    Private Sub LUseOutAv_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If LUseOutAv.Text = "" Or LUseOutAv.Text = "-" Then
                LUseOutAvPct.Text = "--"
                Return
            End If

            Dim isSPE As Boolean = ((Topology.Text.IndexOf("Off") < 0) And (Topology.Text.IndexOf("-R") < 0))
            If isSPE Then
                Dim v As Double = 2
                If NumSlots.Text <> "-" AndAlso NumSlots.Text <> "" Then
                    v = 2.0 / NumSlots.ValueTag(NumSlots.Text)
                End If
                LUseOutAvPct.Text = Format(CDbl(LUseOutAv.Text) * v, "##0.00")
            Else
                LUseOutAvPct.Text = "-"
            End If
        Catch ex As Exception
            LUseOutAvPct.Text = "--"
            TransferError(ex, Me.Name & ".LUseOutAv_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Left outgoing peak, using the same rule as the left outgoing average.
    ''' </summary>
    Private Sub LUseOutPk_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If LUseOutPk.Text = "" Or LUseOutPk.Text = "-" Then
                LUseOutPkPct.Text = "--"
                Return
            End If

            Dim isSPE As Boolean = ((Topology.Text.IndexOf("Off") < 0) And (Topology.Text.IndexOf("-R") < 0))
            If isSPE Then
                Dim v As Double = 2
                If NumSlots.Text <> "-" AndAlso NumSlots.Text <> "" Then
                    v = 2.0 / NumSlots.ValueTag(NumSlots.Text)
                End If
                LUseOutPkPct.Text = Format(CDbl(LUseOutPk.Text) * v, "##0.00")
            Else
                LUseOutPkPct.Text = "-"
            End If
        Catch ex As Exception
            LUseOutPkPct.Text = "--"
            TransferError(ex, Me.Name & ".LUseOutPk_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Right outgoing average, which is blanked by topologies containing "Off" or "-L".
    ''' </summary>
    Private Sub RUseOutAv_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If RUseOutAv.Text = "" Or RUseOutAv.Text = "-" Then
                RUseOutAvPct.Text = "--"
                Return
            End If

            Dim isSPE As Boolean = ((Topology.Text.IndexOf("Off") < 0) And (Topology.Text.IndexOf("-L") < 0))
            If isSPE Then
                Dim v As Double = 2
                If NumSlots.Text <> "-" AndAlso NumSlots.Text <> "" Then
                    v = 2.0 / NumSlots.ValueTag(NumSlots.Text)
                End If
                RUseOutAvPct.Text = Format(CDbl(RUseOutAv.Text) * v, "##0.00")
            Else
                RUseOutAvPct.Text = "-"
            End If
        Catch ex As Exception
            RUseOutAvPct.Text = "--"
            TransferError(ex, Me.Name & ".RUseOutAv_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Right outgoing peak, using the same rule as the right outgoing average.
    ''' </summary>
    Private Sub RUseOutPk_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If RUseOutPk.Text = "" Or RUseOutPk.Text = "-" Then
                RUseOutPkPct.Text = "--"
                Return
            End If

            Dim isSPE As Boolean = ((Topology.Text.IndexOf("Off") < 0) And (Topology.Text.IndexOf("-L") < 0))
            If isSPE Then
                Dim v As Double = 2
                If NumSlots.Text <> "-" AndAlso NumSlots.Text <> "" Then
                    v = 2.0 / NumSlots.ValueTag(NumSlots.Text)
                End If
                RUseOutPkPct.Text = Format(CDbl(RUseOutPk.Text) * v, "##0.00")
            Else
                RUseOutPkPct.Text = "-"
            End If
        Catch ex As Exception
            RUseOutPkPct.Text = "--"
            TransferError(ex, Me.Name & ".RUseOutPk_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Outgoing drop average, whose factor depends on alertPdlbrd and DropPortType exactly as on
    ''' the incoming side.
    ''' </summary>
    Private Sub DropUseOutAv_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DropUseOutAv.TextChanged
        Try
            If DropUseOutAv.Text = "" Or DropUseOutAv.Text = "-" Then
                DropUseOutAvPct.Text = "--"
                Return
            End If
            Dim nv As Double = 1
            Dim pyldIndex As Integer = 0
            If (alertPdlbrd IsNot Nothing) Then pyldIndex = alertPdlbrd.ValueTag(alertPdlbrd.Value)
            If pyldIndex > 3 AndAlso DropPortType.Text.IndexOf("100") < 0 Then nv = 10
            DropUseOutAvPct.Text = Format(CDbl(DropUseOutAv.Text) * nv, "##0.00")

        Catch ex As Exception
            DropUseOutAvPct.Text = "--"
            TransferError(ex, Me.Name & ".DropUseOutAv_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Outgoing drop peak, using the same factor rule.
    ''' </summary>
    Private Sub DropUseOutPk_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DropUseOutPk.TextChanged
        Try
            If DropUseOutPk.Text = "" Or DropUseOutPk.Text = "-" Then
                DropUseOutPkPct.Text = "--"
                Return
            End If

            Dim nv As Double = 1
            Dim pyldIndex As Integer = 0
            If (alertPdlbrd IsNot Nothing) Then pyldIndex = alertPdlbrd.ValueTag(alertPdlbrd.Value)
            If pyldIndex > 3 AndAlso DropPortType.Text.IndexOf("100") < 0 Then nv = 10
            DropUseOutPkPct.Text = Format(CDbl(DropUseOutPk.Text) * nv, "##0.00")

        Catch ex As Exception
            DropUseOutPkPct.Text = "--"
            TransferError(ex, Me.Name & ".DropUseOutPk_TextChanged")
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' The drop factor reads DropPortType, so all four drop percents are recomputed whenever its
    ''' text changes.
    ''' </summary>
    Private Sub DropPortType_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DropPortType.TextChanged
        Try
            DropUseInAv_TextChanged(Nothing, Nothing)
            DropUseInPk_TextChanged(Nothing, Nothing)
            DropUseOutAv_TextChanged(Nothing, Nothing)
            DropUseOutPk_TextChanged(Nothing, Nothing)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".DropPortType_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Refills NumSlots with the first 1, 3, 4 or 6 allowed values, chosen by a substring of the
    ''' mode text, then recomputes the line percents.
    ''' </summary>
    Private Sub LinePortMode_SelectedValueChanged _
            (ByVal sender As Object, ByVal e As System.EventArgs) Handles LinePortMode.SelectedValueChanged
        Try
            ' While the combo is hidden nothing is reloaded or recomputed.
            If LinePortMode.Visible = False Then Return
            ' Tests run in order and the first match wins, so a text containing "SPE" gives one
            ' slot even if it also contains "-3".
            If LinePortMode.Text.IndexOf("SPE") >= 0 Then
                ' Clearing here as well as in LoadControl leaves NumSlots empty if LoadControl
                ' returns early for a missing datapoint.
                NumSlots.Items.Clear()
                LoadControl(NumSlots, 1)
            ElseIf LinePortMode.Text.IndexOf("-3") >= 0 Then
                NumSlots.Items.Clear()
                LoadControl(NumSlots, 3)
            ElseIf LinePortMode.Text.IndexOf("-4") >= 0 Then
                NumSlots.Items.Clear()
                LoadControl(NumSlots, 4)
            ElseIf LinePortMode.Text.IndexOf("-6") >= 0 Then
                NumSlots.Items.Clear()
                LoadControl(NumSlots, 6)
            End If
            ' This runs even when no pattern matched, in which case NumSlots keeps its old items
            ' but the percents are still refreshed.
            NumSlots_TextChanged(Nothing, Nothing)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".LinePortMode_SelectedValueChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same refill logic as LinePortMode but for the second mode combo, with a different one-slot
    ''' pattern.
    ''' </summary>
    Private Sub LinePortMode1_SelectedValueChanged _
            (ByVal sender As Object, ByVal e As System.EventArgs) Handles LinePortMode1.SelectedValueChanged
        Try
            If LinePortMode1.Visible = False Then Return
            ' "TUG-3" is tested before "-3" because it also contains "-3"; without this order a
            ' TUG-3 text would load three items instead of one.
            If LinePortMode1.Text.IndexOf("TUG-3") >= 0 Then
                NumSlots.Items.Clear()
                LoadControl(NumSlots, 1)
            ElseIf LinePortMode1.Text.IndexOf("-3") >= 0 Then
                NumSlots.Items.Clear()
                LoadControl(NumSlots, 3)
            ElseIf LinePortMode1.Text.IndexOf("-4") >= 0 Then
                NumSlots.Items.Clear()
                LoadControl(NumSlots, 4)
            ElseIf LinePortMode1.Text.IndexOf("-6") >= 0 Then
                NumSlots.Items.Clear()
                LoadControl(NumSlots, 6)
            End If
            NumSlots_TextChanged(Nothing, Nothing)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".LinePortMode1_SelectedValueChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the combo's items with up to num entries from its datapoint's allowed values; with
    ''' 5 values and num 3 it adds items 0 to 2, and with 2 values and num 4 it adds both.
    ''' </summary>
    Private Sub LoadControl(ByVal myControl As valrevexComboBox, ByVal num As Integer)
        Try
            ' The datapoint is found by the control's valrevexGrpIndex less one together with its
            ' valrevexDpName; with no datapoint or no allowed values the items are left untouched.
            Dim myDp As IDatapoint = Me.Unit.DatapointByName(myControl.valrevexGrpIndex - 1, myControl.valrevexDpName)
            If myDp Is Nothing Then Return

            Dim myAv As Object = myDp.AllowedValues
            If myAv Is Nothing Then Return

            ' AllowedValues is held as Object, so length and indexing are late-bound; a value
            ' without them throws and is reported under the control's name.
            Dim i As Integer = Math.Min(num, myAv.length)
            myControl.Items.Clear()
            For k As Integer = 0 To i - 1
                myControl.Items.Add(myAv(k))
            Next
        Catch ex As Exception
            TransferError(ex, Me.Name & "." & myControl.Name & ": Datapoint values not available")
        End Try
    End Sub

    ''' <summary>
    ''' Every line-side percent divides by the NumSlots ValueTag, so all eight are recomputed
    ''' whenever its text changes, whether from the user or from a mode handler.
    ''' </summary>
    Private Sub NumSlots_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumSlots.TextChanged
        Try
            LUseInAv_TextChanged(Nothing, Nothing)
            RUseInAv_TextChanged(Nothing, Nothing)
            LUseOutAv_TextChanged(Nothing, Nothing)
            RUseOutAv_TextChanged(Nothing, Nothing)
            LUseInPk_TextChanged(Nothing, Nothing)
            RUseInPk_TextChanged(Nothing, Nothing)
            LUseOutPk_TextChanged(Nothing, Nothing)
            RUseOutPk_TextChanged(Nothing, Nothing)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".NumSlots_TextChanged")
        End Try
    End Sub
End Class
