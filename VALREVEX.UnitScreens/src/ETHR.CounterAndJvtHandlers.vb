' Handlers for the ETHR unit's Ethernet counter labels and its data-slot radio buttons. Each
' counter's TextChanged handler parses the new text as an integer and writes its difference from a
' stored baseline into a paired label. When parsing fails, the paired label is left unchanged. The
' slot buttons call RefreshJvtDataTable, which turns a group index of 3 to 9 into a zero-based
' slot index in m_VTSlotCheckedIndex and reloads the data table only while MainTabControl is on
' tab index 2. RefreshJvtDataSlots writes that same index while it enables slots by assignment and
' datapoint value and falls back to the first enabled slot. The mouse enter and leave handlers
' fill and clear lblHelp, using GetHelpDesc to read datapoint descriptions.
Imports valrevexObjects.DataFormatter
Imports valrevexControls

Imports VALREVEX.Service
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Partial Public Class ETHR
    Inherits UnitBaseControl

#Region "Methods"

    ''' <summary>
    ''' Shows the JifRx count relative to the JifRxCount baseline: text "150" with a baseline of 100
    ''' puts "50" in lbljrx, and a count below the baseline gives a negative number. Text that is
    ''' not an integer, including an empty string, fails TryParse and leaves lbljrx showing its last
    ''' value. Any exception is swallowed, so the label simply keeps its old text.
    ''' </summary>
    Private Sub JifRx_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JifRx.TextChanged

        Try
            Dim b As Boolean
            Dim i As Int32 = 0

            b = Int32.TryParse(JifRx.Text, i)
            If b Then
                Me.lbljrx.Text = (i - Me.JifRxCount).ToString()
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern for JifRxOv against the JifRxOverflow baseline, written to lbljrov; text of "7"
    ''' with a baseline of 7 shows "0".
    ''' </summary>
    Private Sub JifRxOv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JifRxOv.TextChanged

        Try
            Dim b As Boolean
            Dim i As Int32 = 0

            b = Int32.TryParse(JifRxOv.Text, i)
            If b Then
                Me.lbljrov.Text = (i - Me.JifRxOverflow).ToString()
            End If

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern for Crc8Es against Crc8EsCount, written to lblcrc8; unparsable text keeps the
    ''' previous difference on screen.
    ''' </summary>
    Private Sub Crc8Es_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Crc8Es.TextChanged
        Try
            Dim b As Boolean
            Dim i As Int32 = 0

            b = Int32.TryParse(Crc8Es.Text, i)
            If b Then
                lblcrc8.Text = (i - Me.Crc8EsCount).ToString()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for Out2Lan against Out2LanCount, written to lbloplan.
    ''' </summary>
    Private Sub Out2Lan_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Out2Lan.TextChanged

        Try
            Dim b As Boolean
            Dim i As Int32 = 0

            b = Int32.TryParse(Out2Lan.Text, i)
            If b Then
                Me.lbloplan.Text = (i - Me.Out2LanCount).ToString()
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for Out2LanOv against Out2LanOverflow, written to lblopov.
    ''' </summary>
    Private Sub Out2LanOv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Out2LanOv.TextChanged

        Try
            Dim b As Boolean
            Dim i As Int32 = 0

            b = Int32.TryParse(Out2LanOv.Text, i)
            If b Then
                Me.lblopov.Text = (i - Me.Out2LanOverflow).ToString()
            End If
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Same pattern for InFromLan against InFromLanCount, written to lbliplan.
    ''' </summary>
    Private Sub InFromLan_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InFromLan.TextChanged

        Try
            Dim b As Boolean
            Dim i As Int32 = 0

            b = Int32.TryParse(InFromLan.Text, i)
            If b Then
                Me.lbliplan.Text = (i - Me.InFromLanCount).ToString()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for InFromLanOv against InFromLanOverflow, written to lblipov.
    ''' </summary>
    Private Sub InFromLanOv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InFromLanOv.TextChanged

        Try
            Dim b As Boolean
            Dim i As Int32 = 0

            b = Int32.TryParse(InFromLanOv.Text, i)
            If b Then
                Me.lblipov.Text = (i - Me.InFromLanOverflow).ToString()
            End If
        Catch
        End Try


    End Sub

    ''' <summary>
    ''' Same pattern for InputBad, but the baseline it subtracts is InFromLanBad, and the result
    ''' goes to lblipbad.
    ''' </summary>
    Private Sub InputBad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBad.TextChanged

        Try
            Dim b As Boolean
            Dim i As Int32 = 0

            b = Int32.TryParse(InputBad.Text, i)
            If b Then
                Me.lblipbad.Text = (i - Me.InFromLanBad).ToString()
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern for Bypass against BypassTxCount, written to lbltxbypass.
    ''' </summary>
    Private Sub Bypass_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bypass.TextChanged

        Try
            Dim b As Boolean
            Dim i As Int32 = 0

            b = Int32.TryParse(Bypass.Text, i)
            If b Then
                Me.lbltxbypass.Text = (i - Me.BypassTxCount).ToString()
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for BypassOv against BypassTxOverflow, written to lbltxbypov.
    ''' </summary>
    Private Sub BypassOv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BypassOv.TextChanged

        Try
            Dim b As Boolean
            Dim i As Int32 = 0

            b = Int32.TryParse(BypassOv.Text, i)
            If b Then
                Me.lbltxbypov.Text = (i - Me.BypassTxOverflow).ToString()
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for MacOv against MacOverflow, written to lblmacaddrov.
    ''' </summary>
    Private Sub MacOv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MacOv.TextChanged

        Try
            Dim b As Boolean
            Dim i As Int32 = 0

            b = Int32.TryParse(MacOv.Text, i)
            If b Then
                Me.lblmacaddrov.Text = (i - Me.MacOverflow).ToString()
            End If

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern for Jif2Lan against Jif2LanCount, written to lblbj2l.
    ''' </summary>
    Private Sub Jif2Lan_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jif2Lan.TextChanged

        Try
            Dim b As Boolean
            Dim i As Int32 = 0

            b = Int32.TryParse(Jif2Lan.Text, i)
            If b Then
                Me.lblbj2l.Text = (i - Me.Jif2LanCount).ToString()
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern for Lan2Jif against Lan2JifCount, written to lblbl2j.
    ''' </summary>
    Private Sub Lan2Jif_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lan2Jif.TextChanged

        Try
            Dim b As Boolean
            Dim i As Int32 = 0

            b = Int32.TryParse(Lan2Jif.Text, i)
            If b Then
                Me.lblbl2j.Text = (i - Me.Lan2JifCount).ToString()
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Each Jvt button passes a group index that is 3 above its zero-based slot. Jvt1 passes group
    ''' 3, which gives slot 0, and Jvt7 passes group 9, which gives slot 6. This handler also fires
    ''' when the button becomes unchecked, and in that case the slot index is cleared to -1.
    ''' </summary>
    Private Sub Jvt1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jvt1.CheckedChanged
        Try
            RefreshJvtDataTable(Me.Jvt1, 3)

        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtS_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Jvt2 passes group 4, so a check here selects slot index 1.
    ''' </summary>
    Private Sub Jvt2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jvt2.CheckedChanged
        Try
            RefreshJvtDataTable(Me.Jvt2, 4)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtR_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Jvt3 passes group 5, which gives slot index 2.
    ''' </summary>
    Private Sub Jvt3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jvt3.CheckedChanged
        Try
            RefreshJvtDataTable(Me.Jvt3, 5)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtQ_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Jvt4 passes group 6, which gives slot index 3.
    ''' </summary>
    Private Sub Jvt4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jvt4.CheckedChanged
        Try
            RefreshJvtDataTable(Me.Jvt4, 6)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtP_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Jvt5 passes group 7, which gives slot index 4.
    ''' </summary>
    Private Sub Jvt5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jvt5.CheckedChanged
        Try
            RefreshJvtDataTable(Me.Jvt5, 7)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtP_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Jvt6 passes group 8, which gives slot index 5.
    ''' </summary>
    Private Sub Jvt6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jvt6.CheckedChanged
        Try
            RefreshJvtDataTable(Me.Jvt6, 8)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtP_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Jvt7 passes group 9, the last group, which gives slot index 6.
    ''' </summary>
    Private Sub Jvt7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jvt7.CheckedChanged
        Try
            RefreshJvtDataTable(Me.Jvt7, 9)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtP_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Refresh the data slot radio buttons (enabled/checked).
    ''' </summary>
    Private Sub RefreshJvtDataSlots()
        Try
            Dim enableRelated As Boolean            ' If true, then a slot is checked
            Dim b As Boolean = True                 ' If true, then no enabled slot is checked

            ' Iterate through all of the data slots
            For i As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)

                ' Slot i is paired with the datapoint value that the default indexer Me(i) returns
                ' for the same position.
                Dim rb As RadioButton = VTSlotRadioButtons(i)

                ' Get the datapoint value
                Dim datapointvalue As Byte = Me(i)

                ' A slot is usable only if it is assigned and its value is 255 or in the range 1
                ' to 28. For example, values 0 and 29 disable an assigned slot, while 255 and 14
                ' enable it, and an unassigned slot stays disabled whatever its value.
                rb.Enabled = m_AssignedSlots(i) AndAlso
                    (datapointvalue = 255 OrElse
                    (datapointvalue > 0 AndAlso datapointvalue < 29))

                ' Uncheck the button if it is disabled. Otherwise, if the button
                ' is checked, remember its index
                If rb.Checked Then
                    ' A checked button that is still enabled keeps its check and becomes the
                    ' remembered index. If more than one were checked, the last one in array order
                    ' would win.
                    If rb.Enabled Then
                        b = False
                        m_VTSlotCheckedIndex = i
                    ElseIf rb.Checked Then

                        ' A button that was checked but is now disabled loses its check, so a slot
                        ' with an invalid value cannot stay selected. Setting Checked raises that
                        ' button's CheckedChanged event.
                        rb.Checked = False
                        m_VTSlotCheckedIndex = -1
                    End If
                End If
            Next

            ' If no enabled button is checked, then make sure the first enabled button is 
            ' checked
            If b Then
                ' Fallback: the index is cleared first, so it stays -1 when every slot is
                ' disabled. Otherwise the lowest-numbered enabled slot is checked.
                m_VTSlotCheckedIndex = -1
                For i As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
                    Dim rb As RadioButton = VTSlotRadioButtons(i)
                    If rb.Enabled Then
                        ' Setting Checked raises CheckedChanged, so any handler wired to this
                        ' button runs before the index is stored on the next line.
                        rb.Checked = True
                        m_VTSlotCheckedIndex = i
                        Exit For
                    End If
                Next
            End If

            ' Hide or show the data table based on whether or not any data slots
            ' are checked
            enableRelated = m_VTSlotCheckedIndex >= 0
            ' For example, with all seven slots disabled the index is -1, so the table and legend
            ' are hidden and lblNoAssigned is shown in their place.
            jvtDataTable.Visible = enableRelated
            pnlLegend.Visible = enableRelated
            lblNoAssigned.Visible = Not enableRelated
        Catch ex As Exception
            TransferError(ex, Me.Name & ".RefreshJvtDataSlots")
        End Try
    End Sub

    ''' <summary>
    ''' Refresh the data table based on a slot/group radio button.
    ''' </summary>
    ''' <param name="rb">The slot/group radio button.</param>
    ''' <param name="grpIndex">The group index of the slot/group radio button.</param>
    Private Sub RefreshJvtDataTable(rb As RadioButton, grpIndex As Integer)
        ' The index is cleared up front, so an unchecked button leaves no slot selected and the
        ' data table is left as it was.
        m_VTSlotCheckedIndex = -1
        If rb.Checked Then                          ' VT slot/group radio button checked?
            ' For example, grpIndex 5 stores slot index 2.
            m_VTSlotCheckedIndex = grpIndex - 3     ' Zero based index
            ' The slot index is always updated, but the table is reloaded only when tab index 2 is
            ' selected. On any other tab, only the index changes.
            If Me.MainTabControl.SelectedIndex = 2 Then
                jvtDataTable.valrevexGrpIndex = grpIndex
                ' The table's group is set before ResetCollection runs for the VT_DATA page, so
                ' the reset works with the newly chosen group.
                ResetCollection(DP_PAGE.VT_DATA, True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Without a Handles clause, this runs only where it is attached to an event at run time. It
    ''' shows the JifTx datapoint description in lblHelp.
    ''' </summary>
    Private Sub lbljtx_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = GetHelpDesc(JifTx)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shows the JifRx description; the label hovered and the control whose description is read are
    ''' different objects.
    ''' </summary>
    Private Sub lbljrx_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = GetHelpDesc(JifRx)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shows the JifRxOv description in lblHelp.
    ''' </summary>
    Private Sub lbljrov_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = GetHelpDesc(JifRxOv)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shows the Crc8Es description in lblHelp.
    ''' </summary>
    Private Sub lblcrc8_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = GetHelpDesc(Crc8Es)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shows the Out2Lan description in lblHelp.
    ''' </summary>
    Private Sub lbloplan_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = GetHelpDesc(Out2Lan)
        Catch
        End Try
    End Sub

    Private Sub lblopov_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = GetHelpDesc(Out2LanOv)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shows the InFromLan description in lblHelp.
    ''' </summary>
    Private Sub lbliplan_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = GetHelpDesc(InFromLan)
        Catch
        End Try
    End Sub

    Private Sub lblipov_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = GetHelpDesc(InFromLanOv)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shows the InputBad description in lblHelp.
    ''' </summary>
    Private Sub lblipbad_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = GetHelpDesc(InputBad)
        Catch
        End Try
    End Sub

    Private Sub lbltxbypass_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = GetHelpDesc(Bypass)
        Catch
        End Try
    End Sub

    Private Sub lbltxbypov_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = GetHelpDesc(BypassOv)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shows the MacOv description in lblHelp.
    ''' </summary>
    Private Sub lblmacaddrov_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = GetHelpDesc(MacOv)
        Catch
        End Try
    End Sub

    Private Sub lblbj2l_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = GetHelpDesc(Jif2Lan)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shows the Lan2Jif description in lblHelp.
    ''' </summary>
    Private Sub lblbl2j_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = GetHelpDesc(Lan2Jif)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The help text here is fixed rather than read from a datapoint. It follows the current state
    ''' of Relative, so hovering after toggling it shows the other wording.
    ''' </summary>
    Private Sub Relative_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If Relative.Checked Then
                lblHelp.Text = "All Ethernet counters display a relative count"
            Else
                lblHelp.Text = "All Ethernet counters display a cumulative count"
            End If
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Each MouseLeave handler empties lblHelp, so a description disappears when the pointer leaves
    ''' the label. Like the enter handlers, they run only where attached at run time.
    ''' </summary>
    Private Sub lbljtx_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

    Private Sub lbljrx_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

    Private Sub lbljrov_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

    Private Sub lblcrc8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

    Private Sub lbloplan_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

    Private Sub lblopov_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

    Private Sub lbliplan_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

    Private Sub lblipov_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

    Private Sub lblipbad_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

    Private Sub lbltxbypass_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

    Private Sub lbltxbypov_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

    Private Sub lblmacaddrov_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

    Private Sub lblbj2l_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

    Private Sub lblbl2j_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Clears the text shown by Relative_MouseEnter.
    ''' </summary>
    Private Sub Relative_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Returns the description of the datapoint that a counter control is bound to, for display in
    ''' lblHelp. A group index of zero or less and a lookup that finds no datapoint both give an
    ''' empty string. An exception is turned into returned text instead of being rethrown, so the
    ''' caller's own Catch is never reached for lookup failures.
    ''' </summary>
    Private Function GetHelpDesc(myControl As valrevexLabel) As String
        Try
            If myControl.valrevexGrpIndex <= 0 Then
                Return ""
            Else
                ' valrevexGrpIndex is one-based while DatapointByName takes a zero-based group.
                ' For example, a label with group 3 looks up group 2.
                Dim dp As IDatapoint = Unit.DatapointByName(myControl.valrevexGrpIndex - 1, myControl.valrevexDpName)
                If dp IsNot Nothing Then
                    Return dp.Description
                Else
                    Return ""
                End If
            End If
        Catch ex As Exception
            ' The returned text is the exception message, then this control's Name, then the fixed
            ' suffix, joined by ": ", and it appears in lblHelp in place of a description.
            Return ex.Message & ": " & Me.Name & ": Help Description not available"
        End Try
    End Function


#End Region

End Class
