' Keeps a data table and its legend in step with a set of slot radio buttons. The two handlers
' pass a group index to RefreshJvtDataTable, which stores the checked slot as that index minus
' three and reloads the table only while tab 2 is shown. RefreshJvtDataSlots enables slots from
' their assigned flags and path elements, and checks the first enabled slot when no enabled slot
' is checked. Errors raised in the handlers and the slot refresh go to TransferError.
Imports System.Drawing
Imports ValrevexControls.ValrevexControls
Imports ValrevexObjects.ValrevexObjects


Partial Public Class JDS1
  Inherits UnitBaseControl

#Region "Multipack Kits Event Handlers"

  Private Sub JvtR_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles JvtR.CheckedChanged

    Try

      ' Group 4 becomes slot index 1.
      Me.RefreshJvtDataTable(JvtR, 4)

    Catch ex As Exception
      Me.TransferError(ex, Me.Name & ".JvtR_CheckedChanged")
    End Try

  End Sub ' JvtR_CheckedChanged

  Private Sub JvtQ_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles JvtQ.CheckedChanged

    Try

      ' Group 5 becomes slot index 2.
      Me.RefreshJvtDataTable(JvtQ, 5)

    Catch ex As Exception
      Me.TransferError(ex, Me.Name & ".JvtQ_CheckedChanged")
    End Try

  End Sub ' JvtQ_CheckedChanged

#End Region ' Multipack Kits Event Handlers


#Region "Multipack Kits Refresh Routines"

  Private Sub RefreshJvtDataSlots()

    Try

      Dim T As valrevexJvtData = Me.jvtDataTable
      Dim rb As RadioButton
      Dim slotIndex As Integer
      Dim jviIndex As Byte
      Dim rbCheckSlot As RadioButton
      Dim allSlotsUnassigned As Boolean = True
      Dim visibility As Boolean

      For slotIndex = 0 To Me.VTSlotRadioButtons.GetUpperBound(0)

        rb = Me.VTSlotRadioButtons(slotIndex)
        jviIndex = Me.PathElement(slotIndex)
        ' A slot is usable only if it is assigned and its index is &HFF or lies from &H01 to &H1C.
        ' m_AssignedSlots must be at least as long as VTSlotRadioButtons.
        rb.Enabled = (Me.m_AssignedSlots(slotIndex) AndAlso ((jviIndex = &HFF) OrElse ((jviIndex > &H0) AndAlso (jviIndex < &H1D))))

        If rb.Checked Then

          If rb.Enabled Then

            allSlotsUnassigned = False
            Me.m_VTSlotCheckedIndex = slotIndex

          Else

            If rb.Checked Then

              ' A checked slot that is now disabled is unchecked, so the fallback below can pick
              ' another slot.
              rb.Checked = False
              Me.m_VTSlotCheckedIndex = -1

            End If  ' rb.Checked

          End If ' rb.Enabled

        End If ' rb.Checked

      Next slotIndex

      ' Reached when no enabled slot is checked, even if other slots are assigned.
      If allSlotsUnassigned Then

        Me.m_VTSlotCheckedIndex = -1

        For slotIndex = 0 To Me.VTSlotRadioButtons.GetUpperBound(0)

          rbCheckSlot = Me.VTSlotRadioButtons(slotIndex)

          If rbCheckSlot.Enabled Then

            rbCheckSlot.Checked = True
            Me.m_VTSlotCheckedIndex = slotIndex ' just in case Me.VTSlotRadioButtons() was not in ascending order
            Exit For

          End If ' Enabled

        Next slotIndex

      End If ' allSlotsUnassigned

      ' The index stays -1 only when no slot is enabled. The table and legend are then hidden and
      ' the no-assigned label is shown.
      visibility = (Me.m_VTSlotCheckedIndex >= 0)
      T.Visible = visibility
      Me.pnlLegend.Visible = visibility
      Me.lblNoAssigned.Visible = Not visibility

    Catch ex As Exception
      Me.TransferError(ex, Me.Name & ".RefreshJvtDataSlots")
    End Try

  End Sub ' RefreshJvtDataSlots

  Private Sub RefreshJvtDataTable(rb As RadioButton, grpIndex As Integer)

    ' Reset first, so the event from a button being unchecked leaves no slot selected.
    Me.m_VTSlotCheckedIndex = -1

    If rb.Checked Then

      Me.m_VTSlotCheckedIndex = grpIndex - 3

      ' On other tabs only the checked index changes, and the table keeps its group.
      If Me.MainTabControl.SelectedIndex = 2 Then

        Me.jvtDataTable.valrevexGrpIndex = grpIndex
        Me.ResetCollection(2, True)

      End If ' Me.MainTabControl.SelectedIndex = 2

    End If ' rb.Checked

  End Sub ' RefreshJvtDataTable

#End Region ' Multipack Kits Refresh Routines

End Class ' JDS1
