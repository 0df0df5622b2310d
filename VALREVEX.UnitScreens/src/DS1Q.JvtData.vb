' Keeps the DS1 and JVT sections of the unit screen in step with which of four slot groups (S, R,
' Q, P) are assigned in m_AssignedSlots. RefreshDS1Tab greys out the text of one group's DS1
' controls, and RefreshJvtDataSlots enables the JVT slot radio buttons, keeps or picks a
' selection, and shows either the table with its legend or the "no assigned" label. The four
' CheckedChanged handlers pass group indexes 3 to 6 into RefreshJvtDataTable, which stores the
' matching slot index 0 to 3 in m_VTSlotCheckedIndex and, on tab 2, repoints jvtDataTable and
' reloads its collection. Errors are passed to TransferError, tagged with the form name and
' routine.
Option Strict On
Option Explicit On
Imports valrevexObjects

Partial Public Class DS1Q
    Inherits UnitBaseControl


    Private Sub RefreshDS1Tab(ByVal index As Integer)
        Try
            ' A slot that is not assigned gets its controls' text disabled, so the flag is the
            ' inverse of the assignment; index 0 to 3 maps to the S, R, Q, P control sets, and any
            ' other index changes nothing.
            Dim disable As Boolean = Not m_AssignedSlots(index)
            Select Case index
                Case 0
                    OpModeS.valrevexDisableText = disable
                    LineCodeS.valrevexDisableText = disable
                    LboS.valrevexDisableText = disable
                    Lbo1S.valrevexDisableText = disable
                    Ds1AlmEnableS.valrevexDisableText = disable
                    Ds1StatusS.valrevexDisableText = disable
                    DS1ForceS.valrevexDisableText = disable
                    BpvS.valrevexDisableText = disable
                    clrBpvS.valrevexDisableText = disable
                Case 1
                    OpModeR.valrevexDisableText = disable
                    LineCodeR.valrevexDisableText = disable
                    LboR.valrevexDisableText = disable
                    Lbo1R.valrevexDisableText = disable
                    Ds1AlmEnableR.valrevexDisableText = disable
                    Ds1StatusR.valrevexDisableText = disable
                    DS1ForceR.valrevexDisableText = disable
                    BpvR.valrevexDisableText = disable
                    clrBpvR.valrevexDisableText = disable
                Case 2
                    OpModeQ.valrevexDisableText = disable
                    LineCodeQ.valrevexDisableText = disable
                    LboQ.valrevexDisableText = disable
                    Lbo1Q.valrevexDisableText = disable
                    Ds1AlmEnableQ.valrevexDisableText = disable
                    Ds1StatusQ.valrevexDisableText = disable
                    DS1ForceQ.valrevexDisableText = disable
                    BpvQ.valrevexDisableText = disable
                    ClrBpvQ.valrevexDisableText = disable
                Case 3
                    OpModeP.valrevexDisableText = disable
                    LineCodeP.valrevexDisableText = disable
                    LboP.valrevexDisableText = disable
                    Lbo1P.valrevexDisableText = disable
                    Ds1AlmEnableP.valrevexDisableText = disable
                    Ds1StatusP.valrevexDisableText = disable
                    DS1ForceP.valrevexDisableText = disable
                    BpvP.valrevexDisableText = disable
                    ClrBpvP.valrevexDisableText = disable

            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".RefreshDS1Tab")
        End Try
    End Sub

    ''' <summary>
    ''' Group indexes run 3 (S) to 6 (P), three above the slot index that RefreshJvtDataTable
    ''' derives from them.
    ''' </summary>
    Private Sub JvtS_CheckedChanged(ByVal sender As Object, _
                                    ByVal e As System.EventArgs) Handles JvtS.CheckedChanged
        Try
            RefreshJvtDataTable(JvtS, 3)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtS_CheckedChanged")
        End Try
    End Sub

    Private Sub JvtR_CheckedChanged(ByVal sender As Object, _
                                   ByVal e As System.EventArgs) Handles JvtR.CheckedChanged
        Try
            RefreshJvtDataTable(JvtR, 4)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtR_CheckedChanged")
        End Try
    End Sub

    Private Sub JvtQ_CheckedChanged(ByVal sender As Object, _
                                  ByVal e As System.EventArgs) Handles JvtQ.CheckedChanged
        Try
            RefreshJvtDataTable(JvtQ, 5)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtQ_CheckedChanged")
        End Try
    End Sub

    Private Sub JvtP_CheckedChanged(ByVal sender As Object, _
                                 ByVal e As System.EventArgs) Handles JvtP.CheckedChanged
        Try
            RefreshJvtDataTable(JvtP, 6)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtP_CheckedChanged")
        End Try
    End Sub

    Private Sub RefreshJvtDataSlots()
        Try
            Dim doCheck As Boolean = True
            For k As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
                Dim rb As RadioButton = VTSlotRadioButtons(k)
                Dim value As Byte = CByte(Me(k))
                ' A button is usable only for an assigned slot whose value is &HFF or 1 to 28; for
                ' example, value 5 enables it, while 0 or 29 disables it even when the slot is
                ' assigned.
                rb.Enabled = m_AssignedSlots(k) AndAlso (value = &HFF _
                                                         OrElse _
                                                         value > 0 AndAlso _
                                                         value < 29)
                ' A checked button that is still enabled keeps the selection and stops the
                ' fallback below; a checked button that became disabled loses its check.
                If rb.Checked Then
                    If rb.Enabled Then
                        doCheck = False
                        m_VTSlotCheckedIndex = k
                    ElseIf rb.Checked Then
                        ' Unchecking raises CheckedChanged, which runs RefreshJvtDataTable
                        ' synchronously, so the index is assigned again right after to keep the
                        ' result independent of what the handler wrote.
                        rb.Checked = False
                        m_VTSlotCheckedIndex = -1
                    End If
                End If
            Next
            ' When no enabled button kept its check, the first enabled button in array order is
            ' selected; if none is enabled, the index stays -1.
            If doCheck Then
                m_VTSlotCheckedIndex = -1
                For k As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
                    Dim rb As RadioButton = VTSlotRadioButtons(k)
                    If rb.Enabled Then
                        rb.Checked = True
                        m_VTSlotCheckedIndex = k
                        Exit For
                    End If
                Next
            End If
            ' Table and legend show only while a slot is selected, and the label shows otherwise,
            ' so exactly one of the two views is visible.
            Dim checkedSlotsExists As Boolean = m_VTSlotCheckedIndex >= 0
            jvtDataTable.Visible = checkedSlotsExists
            Me.pnlLegend.Visible = checkedSlotsExists
            Me.lblNoAssigned.Visible = Not checkedSlotsExists
        Catch ex As Exception
            TransferError(ex, Me.Name & ".RefreshJvtDataSlots")
        End Try
    End Sub

    ''' <summary>
    ''' Callers supply the exception handling, since this routine has no Try block of its own.
    ''' </summary>
    Private Sub RefreshJvtDataTable(ByVal rb As RadioButton, _
                                    ByVal grpIndex As Integer)
        ' An unchecked button clears the selection, so the index is -1 whenever the button that
        ' raised the event has just lost its check.
        m_VTSlotCheckedIndex = -1
        If rb.Checked Then
            ' The group index is turned back into a slot index, for example JvtQ's 5 gives 2.
            m_VTSlotCheckedIndex = grpIndex - 3
            ' The table is repointed and its collection reset only while tab 2 is selected; on
            ' other tabs only the stored slot index changes.
            If MainTabControl.SelectedIndex = 2 Then
                jvtDataTable.valrevexGrpIndex = grpIndex
                ResetCollection(2, True)
            End If
        End If
    End Sub

End Class
