' Keeps the tie-cable fields and the VT slot selector in step with the unit's slot assignments.
' The TieCableQ and TieCableP handlers lock each cable field and its ring, node and far-end fields
' for slots 2 and 3. RefreshJvtDataSlots enables the slot radio buttons, keeps at most one valid
' choice in m_VTSlotCheckedIndex, and switches between the data table with its legend and the
' no-assigned label. The radio handlers map group indexes 5 to 8 onto slot indexes 0 to 3 and
' rebuild collection 3 only while tab 3 is shown. Every handler passes exceptions to
' TransferError.
Imports ValrevexControls
Imports Defs

Partial Public Class JIFS
  Inherits UnitBaseControl

#Region "TieCable Labels ..."

  Private Sub TieCableQ_TextChanged(sender As Object, e As EventArgs)
    Try
      If Unit Is Nothing Then Return
      If TieCableQ Is Nothing OrElse TieCableQ.Text = "" Then Return
      ' The cable field stays editable only when slot 2 is assigned and its tie-mode alert value
      ' is true.
      TieCableQ.valrevexDisableText = (Not (m_AssignedSlots(2) AndAlso CBool(TieModeAlertsArray(2).Value)))
      Dim flg As Boolean = False
      If TieCableQ.valrevexDisableText Then
        flg = True
      Else
        ' With the cable field editable, the dependent fields unlock only for a tag value of 2 or
        ' more; for example, tag 1 locks them and tag 2 frees them.
        flg = (TieCableQ.ValueTag(TieCableQ.Text) < 2)
      End If
      TieRingQ.valrevexDisableText = flg
      TieNodeQ.valrevexDisableText = flg
      FarJvtQ.valrevexDisableText = flg
      FarSpeQ.valrevexDisableText = flg
      FarVtQ.valrevexDisableText = flg
    Catch ex As Exception
      TransferError(ex, Name & ".TieCableQ_TextChanged")
    End Try
  End Sub

  Private Sub TieCableP_TextChanged(sender As Object, e As EventArgs)
    Try
      If Unit Is Nothing Then Return
      If TieCableP Is Nothing OrElse TieCableP.Text = "" Then Return
      ' This follows the same rule as the Q handler, using slot 3 instead of slot 2.
      TieCableP.valrevexDisableText = (Not (m_AssignedSlots(3) AndAlso CBool(TieModeAlertsArray(3).Value)))
      Dim flg As Boolean = False
      If TieCableP.valrevexDisableText Then
        flg = True
      Else
        flg = (TieCableP.ValueTag(TieCableP.Text) < 2)
      End If
      TieRingP.valrevexDisableText = flg
      TieNodeP.valrevexDisableText = flg
      FarJvtP.valrevexDisableText = flg
      FarSpeP.valrevexDisableText = flg
      FarVtP.valrevexDisableText = flg
    Catch ex As Exception
      TransferError(ex, Name & ".TieCableP_TextChanged")
    End Try
  End Sub

#End Region                                           'TieCable Labels ...

#Region "jvtSelect Change"

  Private Sub JvtS_CheckedChanged(sender As Object, e As EventArgs) Handles JvtS.CheckedChanged
    Try
      RefreshJvtDataTable(JvtS, 5)
    Catch ex As Exception
      TransferError(ex, Name & ".JvtS_CheckedChanged")
    End Try
  End Sub

  Private Sub JvtR_CheckedChanged(sender As Object, e As EventArgs) Handles JvtR.CheckedChanged
    Try
      RefreshJvtDataTable(JvtR, 6)
    Catch ex As Exception
      TransferError(ex, Name & ".JvtR_CheckedChanged")
    End Try
  End Sub

  Private Sub JvtQ_CheckedChanged(sender As Object, e As EventArgs) Handles JvtQ.CheckedChanged
    Try
      RefreshJvtDataTable(JvtQ, 7)
    Catch ex As Exception
      TransferError(ex, Name & ".JvtQ_CheckedChanged")
    End Try
  End Sub

  Private Sub JvtP_CheckedChanged(sender As Object, e As EventArgs) Handles JvtP.CheckedChanged
    Try
      RefreshJvtDataTable(JvtP, 8)
    Catch ex As Exception
      TransferError(ex, Name & ".JvtP_CheckedChanged")
    End Try
  End Sub

  Private Sub RefreshJvtDataSlots()
    Try
      If Unit Is Nothing Then Return
      Dim dis As Boolean = True
      For ix As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
        Dim rb As RadioButton = VTSlotRadioButtons(ix)
        Dim jvt As Byte = Me(ix)
        ' Below lower option 2, a slot also needs a byte of 255 or of 1 through 28; for example, 0
        ' or 29 disables the button.
        If m_UnitLowerOption < 2 Then
          rb.Enabled = (m_AssignedSlots(ix) AndAlso (jvt = 255 OrElse jvt > 0 AndAlso jvt < 29))
        Else
          rb.Enabled = m_AssignedSlots(ix)
        End If
        If rb.Checked Then
          If rb.Enabled Then
            dis = False
            m_VTSlotCheckedIndex = ix
          ElseIf rb.Checked Then
            rb.Checked = False
            m_VTSlotCheckedIndex = -1
          End If
        End If
      Next
      ' When no enabled button is checked, the first enabled one is chosen, and the index stays at
      ' -1 if none exists.
      If dis Then
        m_VTSlotCheckedIndex = -1
        For ix As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
          Dim rb As RadioButton = VTSlotRadioButtons(ix)
          If rb.Enabled Then
            rb.Checked = True
            m_VTSlotCheckedIndex = ix
            Exit For
          End If
        Next
      End If
      ' The table and legend are shown only when there is a selection; otherwise the no-assigned
      ' label is shown.
      dis = (m_VTSlotCheckedIndex >= 0)
      jvtDataTable.Visible = dis
      pnlLegend.Visible = dis
      lblNoAssigned.Visible = (Not dis)
    Catch ex As Exception
      TransferError(ex, Name & ".RefreshJvtDataSlots")
    End Try
  End Sub

  Private Sub RefreshJvtDataTable(rb As RadioButton, grpIndex As Integer)
    Try
      If Unit Is Nothing Then Return
      ' An unchecked button leaves the index at -1, while a checked one maps group 5 through 8 to
      ' slot 0 through 3; for example, JvtQ's 7 gives 2.
      m_VTSlotCheckedIndex = -1
      If rb.Checked Then
        m_VTSlotCheckedIndex = grpIndex - 5
        ' The table is rebuilt only while the tab at index 3 is active.
        If MainTabControl.SelectedIndex = 3 Then
          jvtDataTable.valrevexGrpIndex = grpIndex
          ResetCollection(3, True)
        End If
      End If
    Catch ex As Exception
      TransferError(ex, Name & ".RefreshJvtDataTable")
    End Try
  End Sub

#End Region                                           'jvtSelect Change

End Class
