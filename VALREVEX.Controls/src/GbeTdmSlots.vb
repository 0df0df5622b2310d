' A Windows Forms user control that groups four TDM pipe slot columns and drives them as one unit.
' Setters and PortLineMode send the same value to every column, and the index-based methods pass a
' call to one column after a bounds check. A right-click handler sets which context-menu items are
' enabled and then opens the menu on the clicked column. The click handlers read that column back
' from the menu's SourceControl, so they depend on the menu having been opened by that handler.
' Clear actions that could leave no provisioned slot ask for confirmation first, and most methods
' report exceptions through PassError instead of throwing them.
Option Strict On
Option Explicit On

Imports System.ComponentModel


<Global.System.CLSCompliant(False)> _
Public Class GbeTdmSlots
    Inherits System.Windows.Forms.UserControl

    Public Event PassError(ByVal ex As Exception, ByVal Comment As String)
    Public Event OnHelpDescriptionChange(ByVal HelpDesc As String)
    Private nslots As Integer = 99
    Private m_FibreFormatSDH As Boolean
    ''' <summary>
    ''' Four elements, indices 0 to 3, filled in the constructor. Every loop and every bounds check
    ''' in the control works over this array.
    ''' </summary>
    Private TdmColumns(3) As valrevexGbeTdmPipeSlots

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The array can only be filled after InitializeComponent has created the column controls.
        ' Until then the loops would meet Nothing.
        TdmColumns(0) = Me.TdmColumn1
        TdmColumns(1) = Me.TdmColumn2
        TdmColumns(2) = Me.TdmColumn3
        TdmColumns(3) = Me.TdmColumn4

        'Add any initialization after the InitializeComponent() call
    End Sub

    Public Property FibreFormatSDH() As Boolean
        Get
            Return m_FibreFormatSDH
        End Get
        Set(ByVal value As Boolean)
            ' Leaving early when the value is unchanged skips relabelling and pushing the same
            ' value to all four columns.
            If m_FibreFormatSDH = value Then Exit Property
            ' The field must be stored before UpdateLabels runs, because the label wording is read
            ' from it.
            m_FibreFormatSDH = value
            UpdateLabels()
            For Each Tdm As valrevexGbeTdmPipeSlots In TdmColumns
                Tdm.FibreFormatSDH = value
            Next
        End Set
    End Property

    <Category("_VistaNET"), Description("The subscription group index for tdm slots datapoints"), DefaultValue(0)> _
    Public Property valrevexGrpIndex() As Integer
        Get
            ' The getter reads GroupIndex from the first column only, while the setter writes to
            ' all four. A read therefore assumes the columns have stayed in step.
            Return TdmColumn1.GroupIndex
        End Get
        Set(ByVal Value As Integer)
            For Each Tdm As valrevexGbeTdmPipeSlots In TdmColumns
                Tdm.valrevexGrpIndex = Value
            Next
        End Set
    End Property

    Public Sub PortLineMode(ByVal portMode As valrevexGbeTdmPipeSlots.PortLineModes)
        For Each Tdm As valrevexGbeTdmPipeSlots In TdmColumns
            Tdm.PortLineMode = portMode
        Next
    End Sub

    Public Sub TdmMode(ByVal tdmIndex As Integer, ByVal tdmMode As valrevexGbeTdmPipeSlots.TdmModes)
        Try
            ' An index outside 0 to 3 is ignored without an error; for example, -1 or 4 changes
            ' nothing. VB's And evaluates both comparisons, which is harmless here.
            If tdmIndex > -1 And tdmIndex <= TdmColumns.GetUpperBound(0) Then
                TdmColumns(tdmIndex).TdmMode = tdmMode
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".TdmMode")
        End Try
    End Sub

    Public Function NumberOfAssignedTdmPipes() As Integer
        Dim NumberOfAssignedTdm As Integer
        Try
            NumberOfAssignedTdm = 0
            For Each Tdm As valrevexGbeTdmPipeSlots In TdmColumns
                ' Counts columns whose mode is neither not-available nor unassigned. For example,
                ' modes unassigned, not-available and two other modes give 2.
                If Tdm.TdmMode <> valrevexGbeTdmPipeSlots.TdmModes.tdmPipeNotAvailable And Tdm.TdmMode <> valrevexGbeTdmPipeSlots.TdmModes.tdmPipeUnassigned Then
                    NumberOfAssignedTdm = NumberOfAssignedTdm + 1
                End If
            Next
            Return NumberOfAssignedTdm
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".NumberOfAssignedTdmPipes")
            Return 0
        End Try
    End Function

    Public Function TdmHasAssignedSlots(ByVal tdmIndex As Integer) As Boolean
        Try
            ' An out-of-range index falls through to return False. So does an exception, after it
            ' has been reported.
            If tdmIndex > -1 And tdmIndex <= TdmColumns.GetUpperBound(0) Then
                Return TdmColumns(tdmIndex).HasSlotsUsed
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".NumberOfAssignedTdmPipes")
        End Try
        Return False
    End Function

    Public Function TdmHadPrevAssignedSlots(ByVal tdmIndex As Integer) As Boolean
        Try
            If tdmIndex > -1 And tdmIndex <= TdmColumns.GetUpperBound(0) Then
                Return TdmColumns(tdmIndex).HadPrevSlotsUsed
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".NumberOfAssignedTdmPipes")
        End Try
        Return False
    End Function

    Public Sub CancelEditedSlots(ByVal tdmIndex As Integer)
        Try
            If tdmIndex > -1 And tdmIndex <= TdmColumns.GetUpperBound(0) Then
                TdmColumns(tdmIndex).Cancel()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".CancelEditedSlots")
        End Try
    End Sub

    Private Sub UpdateLabels()
        lblSlots.Text = String.Format("{0} Slot Assignments", GetSPETermenology)
    End Sub

    Private Sub ClrSts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearSts.Click
        Dim selectedTdm As valrevexGbeTdmPipeSlots
        Dim slotNumber As Integer
        Dim resultText As DialogResult = Windows.Forms.DialogResult.OK
        Try
            ' SourceControl is the column the menu was shown on in the MouseUp handler.
            selectedTdm = CType(cmSts.SourceControl, valrevexGbeTdmPipeSlots)
            ' Warns when this clear removes the column's only slot and the provisioned total is
            ' below two. Column 1 used and total 1 gives a warning; total 3 clears at once.
            If selectedTdm.SlotsUsed = 1 And ProvisionedSlots() < 2 Then
                resultText = WarningMessageResult()
            End If
            If resultText = Windows.Forms.DialogResult.OK Then
                ' Same row-to-slot conversion as the MouseUp handler: clicked row 3 becomes slot
                ' index 2.
                slotNumber = selectedTdm.ClickedRow - 1
                selectedTdm.ClearSlot(slotNumber)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClrSts_Click")
        End Try
    End Sub

    Private Sub ClearTdmSts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearTdmSts.Click
        Dim selectedTdm As valrevexGbeTdmPipeSlots
        Dim resultText As DialogResult = Windows.Forms.DialogResult.OK
        Try
            selectedTdm = CType(cmSts.SourceControl, valrevexGbeTdmPipeSlots)
            ' Warns when this column holds every provisioned slot; for example, 4 used and a total
            ' of 4. Equality also holds when both counts are zero.
            If selectedTdm.SlotsUsed = ProvisionedSlots() Then
                resultText = WarningMessageResult()
            End If
            If resultText = Windows.Forms.DialogResult.OK Then
                selectedTdm.ClearAllSlots()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearTdmSts_Click")
        End Try
    End Sub

    Private Sub ClrAllSts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearAllSts.Click
        Dim selectedTdm As valrevexGbeTdmPipeSlots
        Try
            ' Always confirms first, because clearing every column removes every slot.
            If WarningMessageResult() = Windows.Forms.DialogResult.OK Then
                For Each selectedTdm In TdmColumns
                    selectedTdm.ClearAllSlots()
                Next
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".clrAllSts_Click")
        End Try
    End Sub

    Private Sub StsSlot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectSts.Click
        Dim selectedTdm As valrevexGbeTdmPipeSlots
        Dim slotNumber As Integer
        Try
            selectedTdm = CType(cmSts.SourceControl, valrevexGbeTdmPipeSlots)
            slotNumber = selectedTdm.ClickedRow - 1
            selectedTdm.AssignSlot(slotNumber)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".StsSlot_Click")
        End Try
    End Sub

    Private Function WarningMessageResult() As System.Windows.Forms.DialogResult
        Dim Msg As String
        ' Defaults to OK, so if showing the box throws, callers go ahead as if confirmed.
        Dim resultText As DialogResult = Windows.Forms.DialogResult.OK
        Try
            Msg = "WARNING: At least one SPE slot has to remain assigned to a provisioned TDM pipe " & _
                    "in order to maintain the unit's NMS visibility. If you proceed, the NMS visibility " & _
                    "of the unit will be lost. To regain it, at least one SPE slot assignment will " & _
                    "have to be made through the unit's Craft Interface."
            ' Cancel, or closing the box, returns a result other than OK, which every caller
            ' treats as declining.
            resultText = MessageBox.Show(Msg, "Warning", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".StsSlot_Click")
        End Try
        Return resultText
    End Function

    ''' <summary>
    ''' True as soon as one column has used slots. MouseUp uses it to enable the clear-all item.
    ''' </summary>
    Private Function AnySlotAssigned() As Boolean
        Dim tdm As valrevexGbeTdmPipeSlots
        For Each tdm In TdmColumns
            If tdm.HasSlotsUsed Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Sums used slots only over columns in a provisioned mode, skipping unassigned and
    ''' not-available columns. The clear handlers compare against this total.
    ''' </summary>
    Private Function ProvisionedSlots() As Integer
        Dim tdm As valrevexGbeTdmPipeSlots
        Dim slotCount As Integer
        slotCount = 0
        For Each tdm In TdmColumns
            If tdm.TdmMode <> valrevexGbeTdmPipeSlots.TdmModes.tdmPipeUnassigned And tdm.TdmMode <> valrevexGbeTdmPipeSlots.TdmModes.tdmPipeNotAvailable Then
                slotCount = slotCount + tdm.SlotsUsed
            End If
        Next
        Return slotCount
    End Function

    Private Function AnySlotLeft() As Boolean
        Dim tdm As valrevexGbeTdmPipeSlots
        Dim totalSlots As Integer
        Try
            totalSlots = 0
            For Each tdm In TdmColumns
                totalSlots = totalSlots + tdm.SlotsUsed
            Next
            ' Used slots across all columns, provisioned or not, are compared with the numeric
            ' value of the first column's PortLineMode. PortLineMode sets the same mode on every
            ' column, so one column is enough.
            Return totalSlots < TdmColumn1.PortLineMode
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".AnyLeft")
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns True if any column reports the index used. MouseUp uses it so that assigning is
    ''' offered only for an index no column holds.
    ''' </summary>
    Private Function SlotIsUsed(ByVal slotIndex As Integer) As Boolean
        Dim boardTdm As valrevexGbeTdmPipeSlots
        Try
            For Each boardTdm In TdmColumns
                If boardTdm.SlotIsUsed(slotIndex) Then Return True
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".AnyLeft")
        End Try
        Return False
    End Function

    Private Sub TdmColumn1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TdmColumn1.MouseUp, TdmColumn2.MouseUp, TdmColumn3.MouseUp, TdmColumn4.MouseUp
        Dim TDM As valrevexGbeTdmPipeSlots
        Dim Row As CRow
        Dim slotNumber As Integer
        Dim slot As CTdmSpeSlot
        Try
            ' Only the right button opens the menu; other buttons do nothing.
            If e.Button = MouseButtons.Right Then
                TDM = CType(sender, valrevexGbeTdmPipeSlots)
                slotNumber = TDM.ClickedRow - 1
                Row = TDM.Row(slotNumber + 1)
                ' Read-only rows and rows without a slot object get no menu at all.
                If Row.ReadOnly Then Exit Sub
                slot = TDM.Slot(slotNumber)
                If slot Is Nothing Then Exit Sub
                If slot.Assigned Then
                    ClearSts.Enabled = True
                    ' An assigned slot can only be cleared, so assigning is disabled.
                    ConnectSts.Enabled = Not ClearSts.Enabled
                Else
                    ClearSts.Enabled = False
                    ' An unassigned slot can be assigned only if no column uses its index, this
                    ' column has slots available and the line total is below capacity.
                    ConnectSts.Enabled = (Not slot.Assigned) AndAlso Not _
                                            SlotIsUsed(slot.Index) AndAlso _
                                          TDM.HasSlotsAvailable AndAlso _
                                                AnySlotLeft()
                End If
                ClearTdmSts.Enabled = TDM.HasSlotsUsed
                ClearAllSts.Enabled = AnySlotAssigned()
                ConnectSts.Text = String.Format("Assign SPE slot #{0}", slotNumber + 1)
                ' Showing the menu on this column makes it the SourceControl that the click
                ' handlers cast back.
                cmSts.Show(TDM, New System.Drawing.Point(e.X, e.Y))
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".TdmColumn1_MouseUp")
        End Try
    End Sub

    Private Function GetSPETermenology() As String
        ' False gives "SPE" and True gives "TU-3" for the slot label. The menu item text and the
        ' warning text keep "SPE" in both formats.
        If Not m_FibreFormatSDH Then
            Return "SPE"
        Else
            Return "TU-3"
        End If
    End Function

    Private Sub SlotEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlotNumbers.MouseHover, SlotNumbers.MouseEnter
        RaiseEvent OnHelpDescriptionChange("Slot assignments for TDM pipes")
    End Sub

    Private Sub SlotLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlotNumbers.Leave, SlotNumbers.MouseLeave
        ' An empty string clears the help text shown by whoever handles the event.
        RaiseEvent OnHelpDescriptionChange("")
    End Sub

    Private Sub TdmEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPvlans.MouseEnter, lblPvid_1.MouseEnter, lblPvid_2.MouseEnter, lblPvid_3.MouseEnter, lblPvid_4.MouseEnter
        Dim pvlanRange As String = String.Empty
        ' Senders are compared by reference. Anything other than the first four labels falls
        ' through to the pipe #4 text, which only lblPvid_4 reaches. Each pipe's range spans 15
        ' values.
        If sender Is lblPvlans Then
            pvlanRange = "TDM pipe D-PVLan assignments are fixed"
        ElseIf sender Is lblPvid_1 Then
            pvlanRange = "TDM pipe #1 D-PVLan assignments: 1-15 "
        ElseIf sender Is lblPvid_2 Then
            pvlanRange = "TDM pipe #2 D-PVLan assignments: 16-30 "
        ElseIf sender Is lblPvid_3 Then
            pvlanRange = "TDM pipe #3 D-PVLan assignments: 31-45 "
        Else
            pvlanRange = "TDM pipe #4 D-PVLan assignments: 46-60 "
        End If
        RaiseEvent OnHelpDescriptionChange(pvlanRange)
    End Sub

    Private Sub TdmLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPvlans.MouseLeave, lblPvid_1.MouseLeave, lblPvid_2.MouseLeave, lblPvid_3.MouseLeave, lblPvid_4.MouseLeave
        RaiseEvent OnHelpDescriptionChange("")
    End Sub
End Class
