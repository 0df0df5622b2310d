Imports ValrevexBaseUnits
Imports System.Windows.Forms
Imports valrevexObjects
Partial Public Class pTie
    Inherits UnitBaseControl

    ''' <summary>
    ''' Each JvtN handler passes N + 2 as the group index, which maps back to slot N - 1.
    ''' </summary>
    Private Sub Jvt2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            RefreshJvtDataTable(Jvt2, 4)
        Catch ex As Exception
            TransferError(ex, Name & ".JvtR_CheckedChanged")
        End Try
    End Sub

    Private Sub Jvt3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            RefreshJvtDataTable(Jvt3, 5)
        Catch ex As Exception
            TransferError(ex, Name & ".JvtQ_CheckedChanged")
        End Try
    End Sub

    Private Sub Jvt4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            RefreshJvtDataTable(Jvt4, 6)
        Catch ex As Exception
            TransferError(ex, Name & ".JvtP_CheckedChanged")
        End Try
    End Sub
    Private Sub Jvt5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            RefreshJvtDataTable(Jvt5, 7)
        Catch ex As Exception
            TransferError(ex, Name & ".JvtP_CheckedChanged")
        End Try
    End Sub
    Private Sub Jvt6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            RefreshJvtDataTable(Jvt6, 8)
        Catch ex As Exception
            TransferError(ex, Name & ".JvtP_CheckedChanged")
        End Try
    End Sub

    Private Sub Jvt7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            RefreshJvtDataTable(Jvt7, 9)
        Catch ex As Exception
            TransferError(ex, Name & ".JvtP_CheckedChanged")
        End Try
    End Sub

    Private Sub RefreshJvtDataSlots()
        Dim moveDown As Boolean
        Dim vtSlotButton As RadioButton
        Dim vtSlotBitmask As Byte
        Dim indexButton As Integer
        Dim indexb1 As Integer
        Dim rb2 As RadioButton
        Dim canShow As Boolean
        Try
            '------------------------------
            ' Enable/Disable the radiobuttons to select which view is enabled 
            '
            moveDown = True
            For indexButton = 0 To VTSlotRadioButtons.GetUpperBound(0)
                vtSlotButton = VTSlotRadioButtons(indexButton)
                vtSlotBitmask = CType(Jvts(indexButton), Byte)

                ' A slot button is enabled only when its slot is assigned and its setting is 255
                ' or in 1 to 28; 0 and 29 to 254 disable it.
                vtSlotButton.Enabled = m_AssignedSlots(indexButton) AndAlso (vtSlotBitmask = 255 OrElse (vtSlotBitmask > 0 AndAlso vtSlotBitmask < 29))

                If vtSlotButton.Checked = True Then
                    If vtSlotButton.Enabled Then
                        moveDown = False
                        m_VTSlotCheckedIndex = indexButton
                    Else
                        If vtSlotButton.Checked Then
                            vtSlotButton.Checked = False
                            m_VTSlotCheckedIndex = -1
                        End If
                    End If
                End If
            Next
            ' If the current checked radio button appeared to be
            ' disabled, then their is no checked button
            ' We should position on the first one enabled if exists
            If moveDown Then
                ' Stays -1 when no button is enabled, which hides the table and legend below.
                m_VTSlotCheckedIndex = -1
                For indexb1 = 0 To VTSlotRadioButtons.GetUpperBound(0)
                    rb2 = VTSlotRadioButtons(indexb1)
                    If rb2.Enabled Then
                        rb2.Checked = True
                        m_VTSlotCheckedIndex = indexb1
                        Exit For
                    End If
                Next
            End If

            ' Are there radiobuttons enabled ?
            canShow = m_VTSlotCheckedIndex >= 0

            ' The table and legend show only while some slot is selected; otherwise the "none
            ' assigned" label shows instead.
            Me.jvtDataTable.Visible = canShow
            Me.pnlLegend.Visible = canShow
            lblNoAssigned.Visible = Not canShow

        Catch ex As Exception
            TransferError(ex, Name & ".RefreshJvtDataSlots")
        End Try
    End Sub

    Private Sub RefreshJvtDataTable(ByVal rb As RadioButton, ByVal grpIndex As Integer)
        ' Cleared first so that an uncheck never leaves a stale slot index behind.
        m_VTSlotCheckedIndex = -1
        If rb.Checked Then
            ' grpIndex is the slot index plus 3, so Jvt2 passes 4 and selects slot 1; the
            ' unchecked button's event leaves the index at -1.
            m_VTSlotCheckedIndex = grpIndex - 3
            ' force refresh
            If MainTabControl.SelectedIndex = 3 Then
                jvtDataTable.valrevexGrpIndex = grpIndex
                ResetCollection(3, True)
            End If
        End If
    End Sub

End Class
