' Implements a tabbed unit screen on top of UnitBaseControl. The constructor hands controls from
' each tab page to AddDpControl, grouped by tab position, and the tab-change handler passes the
' selected tab's index on as SelectedCollectionIndex. Setting Unit hides the tabs, stores the unit
' in the base class, then runs that handler so the current tab's collection is selected.
' ConfigureValidate asks for confirmation before a rack, shelf or slot change. The remaining
' handlers keep dependent fields enabled or visible according to the trip-circuit check boxes, the
' trip status colours and the package version and status texts.
Partial Public Class DTT
    Inherits UnitBaseControl

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.SetCollectionsNumber(MainTabControl.TabPages.Count)

        ' tagIndex is the position of the tab being scanned, so every control found on the first
        ' tab is registered with 0, on the second with 1, and so on. Only two levels below each
        ' direct child of the tab page are passed: its children and their children. The direct
        ' child itself and anything nested deeper are not passed.
        Dim tagIndex As Integer = 0
        For Each oTab As TabPage In MainTabControl.TabPages
            For Each oControl As Control In oTab.Controls
                For Each oChildControl As Control In oControl.Controls
                    AddDpControl(oChildControl, tagIndex)
                    For Each oContainedControl As Control In oChildControl.Controls
                        AddDpControl(oContainedControl, tagIndex)
                    Next
                Next
            Next
            tagIndex += 1
        Next
        ' The handler is attached here instead of with Handles, and the Unit setter also calls it
        ' directly.
        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
    End Sub

#Region " Control's properties "

    <CLSCompliantAttribute(False)> _
    Protected Overrides Property Unit() As Service.Data.IUnit
        Set(ByVal value As Service.Data.IUnit)
            ' The tabs stay hidden while the base class takes the new unit. The Finally block
            ' shows them again only for a non-Nothing unit, so assigning Nothing leaves them
            ' hidden with the loading text.
            Try
                'initialize controls

                Me.MainTabControl.Visible = False
                Me.lblUnitName.Text = "Unit loading..."

                MyBase.Unit = value

                ' Exit Property inside the Try still runs the Finally block.
                If value Is Nothing Then Exit Property
                ' Passing Nothing for both arguments is fine because the handler reads only
                ' MainTabControl. This selects the collection for whichever tab is showing once
                ' the unit is loaded.
                MainTabControl_SelectedIndexChanged(Nothing, Nothing)

            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                Me.MainTabControl.Visible = (Not value Is Nothing)
            End Try
        End Set
        Get
            Return MyBase.Unit
        End Get
    End Property

#End Region

#Region " Control's methods "
    ''' <summary>
    ''' Both flags are ByRef outputs to the caller. When no location field is edited, both keep the
    ''' values the caller passed in.
    ''' </summary>
    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            ' And binds tighter than OrElse, so Rack counts only for a unit that is not local,
            ' while Shelf and Slot count in every case.
            If (Not UnitIsLocal And Rack.IsEdited) OrElse (Shelf.IsEdited) OrElse (Slot.IsEdited) Then
                Dim msg As String = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                msg &= "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                msg &= "You will not be able to Undo last changes. Proceed?"
                ' OK sets UpdatePhysLocation and leaves Cancel untouched. Cancel sets Cancel and
                ' clears UpdatePhysLocation.
                If MsgBox(msg, MsgBoxStyle.OkCancel + MsgBoxStyle.Question + MsgBoxStyle.Critical, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If
        Catch ex As Exception
            ' If the check throws, both flags are reset to False, so the caller sees the
            ' configuration as not cancelled and no location update.
            Cancel = False
            UpdatePhysLocation = False
        End Try


    End Sub
#End Region

#Region " Control's events "
    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim tp As TabPage = Nothing
        Try
            ' With no tab selected, SelectedIndex is -1 and Item(-1) throws. The error goes to
            ' TransferError, and tp stays Nothing so the Finally block skips it.
            Dim selIndex As Integer = MainTabControl.SelectedIndex
            tp = MainTabControl.TabPages.Item(selIndex)
            ' The page is hidden and the wait cursor shown while the index is applied. The Finally
            ' block restores both even when the assignment fails.
            tp.Visible = False
            Me.Cursor = Cursors.WaitCursor
            SelectedCollectionIndex = selIndex

        Catch ex As Exception
            TransferError(ex, Name & "MainTabControl_SelectedIndexChanged")
        Finally
            Me.Cursor = Cursors.Default
            If tp IsNot Nothing Then tp.Visible = True
        End Try
    End Sub

    Private Sub ActualRcvdBC96_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RcvAddress.TextChanged
        Try
            ' Only the R1 and R2 check boxes decide this, the same as xmtEnabled in
            ' TripCircuitEnabled_CheckedChanged.
            Dim DPEnabled As Boolean = TripCircuitEnabledR1.Checked Or TripCircuitEnabledR2.Checked
            If DPEnabled Then
                RcvAddress.Visible = True 'show when enabled
                AIS.Visible = False
            End If
            RcvAddress.valrevexDisableText = Not DPEnabled
            lblRcvAddress.Enabled = DPEnabled
            ExpAddress.valrevexDisableText = Not DPEnabled
            lblExpAddress.Enabled = DPEnabled

            ' The text box is shown when it is disabled, empty or "-". A value of 4096 swaps it
            ' for the AIS indicator, so "4096" hides RcvAddress and shows AIS, while "12" keeps
            ' the box. Non-numeric text makes CInt throw, which is reported through TransferError.
            If RcvAddress.valrevexDisableText OrElse RcvAddress.Text = "" OrElse RcvAddress.Text = "-" Then
                RcvAddress.Visible = True
                AIS.Visible = False
            ElseIf CInt(RcvAddress.Text) = 4096 Then
                RcvAddress.Visible = False
                AIS.Visible = True
            Else
                RcvAddress.Visible = True
                AIS.Visible = False
            End If

        Catch ex As Exception
            TransferError(ex, Name & ".ActualRcvdBC96_ValueChanged")
        End Try
    End Sub

    Private Sub TripStatus_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TripStatusT1.TextChanged, TripStatusT2.TextChanged, TripStatusR2.TextChanged, TripStatusR1.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub

            ' The acknowledge button is visible exactly when at least one of the four trip status
            ' fields has an Orange background. Errors here are swallowed without reporting.
            AckButton.Visible = (TripStatusT1.BackColor.Equals(Color.Orange) Or TripStatusR1.BackColor.Equals(Color.Orange) Or TripStatusT2.BackColor.Equals(Color.Orange) Or TripStatusR2.BackColor.Equals(Color.Orange))

        Catch ex As Exception
        End Try
    End Sub

    Private Sub TripCircuitEnabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TripCircuitEnabledT1.CheckedChanged, _
        TripCircuitEnabledR1.CheckedChanged, TripCircuitEnabledR2.CheckedChanged, TripCircuitEnabledT2.CheckedChanged
        Try
            ' The T1 and T2 boxes govern XmtAddress, while R1 and R2 govern RcvAddress and
            ' ExpAddress.
            Dim rcvEnabled As Boolean = TripCircuitEnabledT1.Checked Or TripCircuitEnabledT2.Checked
            Dim xmtEnabled As Boolean = TripCircuitEnabledR1.Checked Or TripCircuitEnabledR2.Checked
            RcvAddress.valrevexDisableText = Not xmtEnabled
            lblRcvAddress.Enabled = xmtEnabled
            ExpAddress.valrevexDisableText = Not xmtEnabled
            lblExpAddress.Enabled = xmtEnabled
            XmtAddress.valrevexDisableText = Not rcvEnabled
            lblXmtAddress.Enabled = rcvEnabled

            ' The sender must be a valrevexCheckBox. Its valrevexDpArrayIndex picks the column: 0
            ' is R1, 1 is R2, 2 is T1 and 3 is T2, and any other index changes nothing.
            Dim dpElement As valrevexCheckBox = sender
            Select Case dpElement.valrevexDpArrayIndex
                ' The R columns also toggle their arrow label. The T columns instead toggle
                ' Immunity and only the near-end test.
                Case 0
                    ExtensionModeR1.valrevexDisableText = Not dpElement.Checked
                    IntervalR1.valrevexDisableText = Not dpElement.Checked
                    TripAlertEnabledR1.valrevexDisableText = Not dpElement.Checked
                    TripStatusR1.valrevexDisableText = Not dpElement.Checked
                    TripTestRxNearEndR1.valrevexDisableText = Not dpElement.Checked
                    TripTestRxFarEndR1.valrevexDisableText = Not dpElement.Checked
                    lblTripCircuitMonitorArrowR1.Enabled = dpElement.Checked

                Case 1
                    ExtensionModeR2.valrevexDisableText = Not dpElement.Checked
                    IntervalR2.valrevexDisableText = Not dpElement.Checked
                    TripAlertEnabledR2.valrevexDisableText = Not dpElement.Checked
                    TripStatusR2.valrevexDisableText = Not dpElement.Checked
                    TripTestRxNearEndR2.valrevexDisableText = Not dpElement.Checked
                    TripTestRxFarEndR2.valrevexDisableText = Not dpElement.Checked
                    lblTripCircuitMonitorArrowR2.Enabled = dpElement.Checked
                Case 2
                    ImmunityT1.valrevexDisableText = Not dpElement.Checked
                    ExtensionModeT1.valrevexDisableText = Not dpElement.Checked
                    IntervalT1.valrevexDisableText = Not dpElement.Checked
                    TripAlertEnabledT1.valrevexDisableText = Not dpElement.Checked
                    TripStatusT1.valrevexDisableText = Not dpElement.Checked
                    TripTestTxNearEndT1.valrevexDisableText = Not dpElement.Checked

                Case 3
                    ImmunityT2.valrevexDisableText = Not dpElement.Checked
                    ExtensionModeT2.valrevexDisableText = Not dpElement.Checked
                    IntervalT2.valrevexDisableText = Not dpElement.Checked
                    TripAlertEnabledT2.valrevexDisableText = Not dpElement.Checked
                    TripStatusT2.valrevexDisableText = Not dpElement.Checked
                    TripTestTxNearEndT2.valrevexDisableText = Not dpElement.Checked

            End Select


        Catch ex As Exception
            TransferError(ex, Name & ".TripCircuitEnabled_CheckedChanged")
        End Try
    End Sub
    Private Sub Package1Version_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Package1Version.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub

            If Package1Version Is Nothing OrElse Package1Version.Text = "" Then Exit Sub

            ' A version of "-" disables the status field, and Package1Status_TextChanged then
            ' treats the package as reboot-only. Empty text is skipped above, so it changes
            ' nothing.
            Package1Status.valrevexDisableText = Package1Version.Text = "-"

        Catch ex As Exception
            TransferError(ex, Name & ".Package1Version_TextChanged")
        End Try
    End Sub
    Private Sub Package2Version_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Package2Version.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub

            If Package2Version Is Nothing OrElse Package2Version.Text = "" Then Exit Sub

            Package2Status.valrevexDisableText = Package2Version.Text = "-"

        Catch ex As Exception
            TransferError(ex, Name & ".Package2Version_TextChanged")
        End Try
    End Sub
    Private Sub Package1Status_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Package1Status.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub

            If Package1Status Is Nothing OrElse Package1Status.Text = "" Then Exit Sub

            ' A disabled status gives CanReplace False and CanReboot True, which shows
            ' BootPackage1 disabled. Otherwise ValueTag maps the text to a number: 1 shows Reboot1
            ' enabled and hides BootPackage1. 3 or more shows BootPackage1 disabled. 2, or any
            ' value below 1, shows BootPackage1 enabled.
            Dim CanReboot As Boolean = False
            Dim CanReplace As Boolean = True
            If Package1Status.valrevexDisableText Then
                CanReboot = True
                CanReplace = False
            Else
                Dim VersionValue As Integer = Package1Status.ValueTag(Package1Status.Text)
                CanReboot = VersionValue > 2
                CanReplace = VersionValue = 1
            End If
            If CanReplace Then
                Reboot1.Visible = True
                Reboot1.valrevexDisableText = False

                BootPackage1.Visible = False
                BootPackage1.valrevexDisableText = True
            Else
                Reboot1.Visible = False
                Reboot1.valrevexDisableText = True

                BootPackage1.Visible = True
                BootPackage1.valrevexDisableText = CanReboot
            End If

        Catch ex As Exception
            TransferError(ex, Name & ".Package1Status_TextChanged")
        End Try
    End Sub
    ''' <summary>
    ''' Same rules as Package1Status_TextChanged, applied to Reboot2 and BootPackage2.
    ''' </summary>
    Private Sub Package2Status_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Package2Status.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub

            If Package2Status Is Nothing OrElse Package2Status.Text = "" Then Exit Sub

            Dim CanReboot As Boolean = False
            Dim CanReplace As Boolean = True
            If Package2Status.valrevexDisableText Then
                CanReboot = True
                CanReplace = False
            Else
                Dim VersionValue As Integer = Package2Status.ValueTag(Package2Status.Text)
                CanReboot = VersionValue > 2
                CanReplace = VersionValue = 1
            End If
            If CanReplace Then
                Reboot2.Visible = True
                Reboot2.valrevexDisableText = False

                BootPackage2.Visible = False
                BootPackage2.valrevexDisableText = True
            Else
                Reboot2.Visible = False
                Reboot2.valrevexDisableText = True

                BootPackage2.Visible = True
                BootPackage2.valrevexDisableText = CanReboot
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".Package2Status_TextChanged")
        End Try
    End Sub


#End Region

End Class
