' Switches this unit screen's traffic views between four TDM pipes and shows help text for the
' pipe selectors. Checking one of Tdm1 to Tdm4 calls flipGrp with group 40 to 43. flipGrp points
' the lost-traffic control and its clear-counts control at that group and rebuilds that tab's
' collection. The handler then stores the pipe number 1 to 4 in grbTdmSelect.Tag. UpdateLostView
' reads that Tag, so it reacts only for the chosen pipe. flipGrp1 does the same work for the
' passed-traffic tab with groups 36 to 39.
Imports System.Windows.Forms

Imports ValrevexControls
Imports Defs
Imports VALREVEX
Imports valrevexObjects


<System.CLSCompliant(False)> _
Partial Public Class Eth1000 : Inherits UnitBaseControl


    ' Initialize flip control groups
    Private Sub flipGrp1(ByVal grpnum As Int32)
        ' Any error is reported here, and Finally restores the cursor either way.
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Only 36 to 39 also rename the clear-counts data point; any other number leaves the
            ' previous name in place.
            Me.ValrevexGbeTraffPassed1.valrevexGrpIndex = grpnum
            Select Case grpnum
                Case 36
                    clrQueueCounts.valrevexDpName = "clrTdm1Counts"
                Case 37
                    clrQueueCounts.valrevexDpName = "clrTdm2Counts"
                Case 38
                    clrQueueCounts.valrevexDpName = "clrTdm3Counts"
                Case 39
                    clrQueueCounts.valrevexDpName = "clrTdm4Counts"
            End Select

            ' The collection index is the tab's position in MainTabControl plus the MacTabControl
            ' page count minus one. For example, position 2 with 3 MAC tabs gives 4.
            Dim TabIndex As Integer = Me.MainTabControl.TabPages.IndexOf(Me.TabTraffPass) + Me.MacTabControl.TabCount - 1
            ResetCollection(TabIndex, False)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".flipGrp1")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub TdmSel_Enter(ByVal sender As System.Object, ByVal e As EventArgs)
        Try

            ' Without a unit the help label keeps its current text.
            If Me.Unit Is Nothing Then
                Return
            End If

            Dim msg As String
            ' Any sender other than the first three selectors falls to Else and gets the pipe #4
            ' text.
            If sender Is TdmSel1 Then
                msg = "Click to show egress frame counts for TDM pipe #1"
            ElseIf sender Is TdmSel2 Then
                msg = "Click to show egress frame counts for TDM pipe #2"
            ElseIf sender Is TdmSel3 Then
                msg = "Click to show egress frame counts for TDM pipe #3"
            Else
                msg = "Click to show egress frame counts for TDM pipe #4"
            End If
            lblHelp.Text = msg

        Catch ex As Exception
            TransferError(ex, Me.Name & ".TdmSel_Enter")
        End Try
    End Sub

    Private Sub TdmSel_Leave(ByVal sender As Object, ByVal e As EventArgs)
        ' Clears the text set by TdmSel_Enter.
        lblHelp.Text = ""
    End Sub

    Private Sub UpdateLostView(ByVal Index As Integer)
        Try
            Dim ShowLeft As Boolean
            Dim ShowRight As Boolean

            ' Index is zero-based while the Tag holds pipe number 1 to 4. For example, Tag 2
            ' accepts only Index 1, and updates for other pipes return here.
            If Index <> CInt(Me.grbTdmSelect.Tag) - 1 Then Return
            If alertTopology(Index) Is Nothing Then Return

            Dim value As Int32
            value = alertTopology(Index).ValueTag(alertTopology(Index).Value)

            ' Values below 3 show both sides, 3 shows only the right, 4 only the left, and 5 or
            ' more neither.
            ShowLeft = value < 3 Or value = 4
            ShowRight = value < 4

            ' Each side is written only when it differs from the current setting.
            If Me.ValrevexGbeTraffLost1.valrevexShowLeft <> ShowLeft Then
                Me.ValrevexGbeTraffLost1.valrevexShowLeft = ShowLeft
            End If
            If Me.ValrevexGbeTraffLost1.valrevexShowRight <> ShowRight Then
                Me.ValrevexGbeTraffLost1.valrevexShowRight = ShowRight
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".UpdateLostView")
        End Try
    End Sub

    Private Sub Tdm1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If Me.Unit Is Nothing Then Exit Sub
            ' The event also fires when the button is cleared; only the change to checked goes on.
            If Not Tdm1.Checked Then
                Exit Sub
            End If
            ' &H28 is 40, matching the first case in flipGrp; Tdm2 to Tdm4 pass 41 to 43.
            flipGrp(&H28)
            ' This is set after flipGrp and is skipped if flipGrp fails, because flipGrp
            ' passes its errors on.
            Me.grbTdmSelect.Tag = 1
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Tdm1_CheckedChanged")
        End Try
    End Sub

    Private Sub Tdm2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If Me.Unit Is Nothing Then Exit Sub
            If Not Tdm2.Checked Then
                Exit Sub
            End If
            flipGrp(&H29)
            Me.grbTdmSelect.Tag = 2
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Tdm2_CheckedChanged")
        End Try
    End Sub

    Private Sub Tdm3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If Me.Unit Is Nothing Then Exit Sub
            If Not Tdm3.Checked Then
                Exit Sub
            End If
            flipGrp(&H2A)
            Me.grbTdmSelect.Tag = 3
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Tdm3_CheckedChanged")
        End Try
    End Sub

    Private Sub Tdm4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If Me.Unit Is Nothing Then Exit Sub
            If Not Tdm4.Checked Then
                Exit Sub
            End If
            flipGrp(&H2B)
            Me.grbTdmSelect.Tag = 4
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Tdm4_CheckedChanged")
        End Try
    End Sub

    ' Initialize flip control groups
    Private Sub flipGrp(ByVal grpnum As Int32)
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Mirrors flipGrp1, but targets the lost-traffic control and clrQueueCounts1 with
            ' groups 40 to 43.
            Me.ValrevexGbeTraffLost1.valrevexGrpIndex = grpnum
            Select Case grpnum
                Case 40
                    Me.clrQueueCounts1.valrevexDpName = "clrTdm1Counts"
                Case 41
                    Me.clrQueueCounts1.valrevexDpName = "clrTdm2Counts"
                Case 42
                    Me.clrQueueCounts1.valrevexDpName = "clrTdm3Counts"
                Case 43
                    Me.clrQueueCounts1.valrevexDpName = "clrTdm4Counts"
            End Select

            Dim TabIndex As Integer = Me.MainTabControl.TabPages.IndexOf(Me.TabTraffLost) + Me.MacTabControl.TabCount - 1
            ResetCollection(TabIndex, False)
        Catch
            ' The bare Throw hands the exception unchanged to the calling handler for reporting,
            ' and Finally still resets the cursor.
            Throw
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub Tdm_Enter(ByVal sender As Object, ByVal e As EventArgs)
        Try
            If Me.Unit Is Nothing Then
                Return
            End If

            ' Same help text as TdmSel_Enter, worded for discarded counts; any sender other than
            ' Tdm1 to Tdm3 gets the pipe #4 text.
            Dim msg As String = String.Empty
            If sender Is Tdm1 Then
                msg = "Click to show discarded frame counts for TDM pipe #1"
            ElseIf sender Is Tdm2 Then
                msg = "Click to show discarded frame counts for TDM pipe #2"
            ElseIf sender Is Tdm3 Then
                msg = "Click to show discarded frame counts for TDM pipe #3"
            Else
                msg = "Click to show discarded frame counts for TDM pipe #4"
            End If
            lblHelp.Text = msg

        Catch ex As Exception
            TransferError(ex, Me.Name & ".Tdm_Enter")
        End Try
    End Sub

    Private Sub TdmSela_Leave(ByVal sender As Object, ByVal e As EventArgs)
        ' Clears the help text set by Tdm_Enter.
        lblHelp.Text = ""
    End Sub

End Class
