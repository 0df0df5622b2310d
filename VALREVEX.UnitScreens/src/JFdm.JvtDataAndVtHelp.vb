' Keeps the VT slot radio buttons, the slot data grid and the hover help line of this unit screen
' in step. RefreshJvtDataSlots enables each slot button from the assigned-slot flags and the
' per-slot byte, keeps or picks a checked slot, and then shows either the grid or the no-assigned
' label. The Jvt2 to Jvt7 handlers pass the user's choice through RefreshJvtDataTable, which
' records the slot index and reloads the grid only while tab 3 is showing. Both paths share
' m_VTSlotCheckedIndex, where -1 means no slot. The MouseEnter and MouseLeave handlers only write
' and clear lblHelp, with the text chosen by CurrMode.
Imports Support
Imports System.Windows.Forms

Partial Public Class JFdm
    Inherits UnitBaseControl


    ''' <summary>
    ''' Jvt2 through Jvt7 pass group indices 4 to 9, and RefreshJvtDataTable subtracts 3, so Jvt2
    ''' maps to slot index 1 and Jvt7 to slot index 6.
    ''' </summary>
    Private Sub Jvt2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Jvt2.CheckedChanged
        Try
            RefreshJvtDataTable(Jvt2, 4)
        Catch ex As Exception
            TransferError(ex, Me.Name + ".JvtR_CheckedChanged")
        End Try
    End Sub

    Private Sub Jvt3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Jvt3.CheckedChanged
        Try
            RefreshJvtDataTable(Jvt3, 5)
        Catch ex As Exception
            TransferError(ex, Me.Name + ".JvtQ_CheckedChanged")
        End Try
    End Sub

    Private Sub Jvt4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Jvt4.CheckedChanged
        Try
            RefreshJvtDataTable(Jvt4, 6)
        Catch ex As Exception
            TransferError(ex, Me.Name + ".JvtP_CheckedChanged")
        End Try
    End Sub

    Private Sub Jvt5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Jvt5.CheckedChanged
        Try
            RefreshJvtDataTable(Jvt5, 7)
        Catch ex As Exception
            TransferError(ex, Me.Name + ".JvtP_CheckedChanged")
        End Try
    End Sub

    Private Sub Jvt6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Jvt6.CheckedChanged
        Try
            RefreshJvtDataTable(Jvt6, 8)
        Catch ex As Exception
            TransferError(ex, Me.Name + ".JvtP_CheckedChanged")
        End Try
    End Sub

    Private Sub Jvt7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Jvt7.CheckedChanged
        Try
            RefreshJvtDataTable(Jvt7, 9)
        Catch ex As Exception
            TransferError(ex, Me.Name + ".JvtP_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Afterwards m_VTSlotCheckedIndex names an enabled, checked button or is -1, and the grid,
    ''' legend and no-assigned label follow it.
    ''' </summary>
    Private Sub RefreshJvtDataSlots()
        Try
            ' Stays True until an enabled, checked button is found; despite its name it does not
            ' mean every button is disabled.
            Dim eAllDisabled As Boolean = True
            Dim bVtsOK As Boolean

            For q As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
                Dim rb As RadioButton = VTSlotRadioButtons(q)
                Dim ba As Byte = Me(q)
                ' A slot is usable only if it is assigned and its byte is 255 or in 1 to 28. For
                ' example, 0 or 29 disable the button, while 28 or 255 enable it.
                rb.Enabled = m_AssignedSlots(q) AndAlso (ba = 255 OrElse (ba > 0 AndAlso ba < 29))
                If rb.Checked Then
                    If rb.Enabled Then
                        eAllDisabled = False
                        m_VTSlotCheckedIndex = q
                    ElseIf rb.Checked Then
                        rb.Checked = False
                        m_VTSlotCheckedIndex = -1
                    End If
                End If
            Next
            ' With no usable selection, the first enabled button in array order is checked. That
            ' button was unchecked, so setting Checked raises its CheckedChanged event.
            If eAllDisabled Then
                m_VTSlotCheckedIndex = -1
                For q As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
                    Dim rb As RadioButton = VTSlotRadioButtons(q)
                    If rb.Enabled Then
                        rb.Checked = True
                        m_VTSlotCheckedIndex = q
                        Exit For
                    End If
                Next
            End If
            ' If no button is enabled, the index stays -1 and only lblNoAssigned is shown.
            bVtsOK = (m_VTSlotCheckedIndex >= 0)
            jvtDataTable.Visible = bVtsOK
            pnlLegend.Visible = bVtsOK
            lblNoAssigned.Visible = Not bVtsOK
        Catch ex As Exception
            TransferError(ex, Me.Name + ".RefreshJvtDataSlots")
        End Try
    End Sub

    ''' <summary>
    ''' Runs for both the checking and the unchecking event of a button. The index is cleared first,
    ''' so an unchecked button leaves -1 and a checked one sets grpIndex - 3.
    ''' </summary>
    Private Sub RefreshJvtDataTable(ByVal rb As RadioButton, ByVal grpIndex As Integer)
        m_VTSlotCheckedIndex = -1
        If rb.Checked Then
            m_VTSlotCheckedIndex = grpIndex - 3
            ' The grid is reloaded only while the tab at index 3 is selected; otherwise only the
            ' index is stored. valrevexGrpIndex is assigned before ResetCollection(3, True) runs.
            If MainTabControl.SelectedIndex = 3 Then
                jvtDataTable.valrevexGrpIndex = grpIndex
                ResetCollection(3, True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The help handlers swallow every exception, so hovering never reports an error through
    ''' TransferError.
    ''' </summary>
    Private Sub lblVtsEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblVts.MouseEnter
        Try
            If CurrMode = Mode.VT Then
                lblHelp.Text = "Selected VTs for this JIF-FDM unit"
            Else
                lblHelp.Text = "Selected TU-11s for this FDM unit"
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub VtsEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Vts.MouseEnter
        Try
            If CurrMode = Mode.VT Then
                ' A PortSlots text of "-" is treated as no slots assigned, so the help explains
                ' that instead of quoting Vts.
                If PortSlots.Text = "-" Then
                    lblHelp.Text = "There are no JIFport slots assigned to this JIF-FDM unit"
                Else
                    lblHelp.Text = "Selected VTs for this JIF-FDM unit: " + Vts.Text
                End If
            Else
                If PortSlots.Text = "-" Then
                    lblHelp.Text = "There are no TIFport slots assigned to this FDM unit"
                Else
                    lblHelp.Text = "Selected TU-11s for this FDM unit: " + Vts.Text
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lblVtStatusEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblVtStatus.MouseEnter
        Try
            If CurrMode = Mode.VT Then
                lblHelp.Text = "Status of worst configured VT"
            Else
                lblHelp.Text = "Status of worst configured TU-11"
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub VtStatusEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles VtStatus.MouseEnter
        Try
            If CurrMode = Mode.VT Then
                If PortSlots.Text = "-" Then
                    lblHelp.Text = "There are no JIFport slots assigned to this JIF-FDM unit"
                Else
                    lblHelp.Text = "Status of worst configured VT: " + VtStatus.Text
                End If
            Else
                If PortSlots.Text = "-" Then
                    lblHelp.Text = "There are no TIFport slots assigned to this FDM unit"
                Else
                    lblHelp.Text = "Status of worst configured TU-11: " + VtStatus.Text
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' One handler serves all four hover targets and clears the help line when the pointer leaves
    ''' any of them.
    ''' </summary>
    Private Sub lblVtsExit(ByVal sender As Object, ByVal e As System.EventArgs) Handles VtStatus.MouseLeave, Vts.MouseLeave, lblVtStatus.MouseLeave, lblVts.MouseLeave
        Try
            lblHelp.Text = ""
        Catch ex As Exception
        End Try
    End Sub

End Class
