' Drives the runtime behaviour of the Evolution screen: a tab switch handler, alert callbacks, and
' change handlers that colour, show, hide or disable fields. The alert handlers store optic level
' and CBW enable flags in the m_ fields and repaint only when the tab showing them is selected.
' Switching tabs reapplies the stored state, so changes that arrive while another tab is shown are
' not lost. Checkbox handlers use valrevexDpArrayIndex to pick the left or right (or Lan1 or Lan2)
' fields. Package version and status text decide whether the reboot control or the boot package
' control is offered. Most handlers catch exceptions and report them through TransferError with
' the handler's name.
Imports System.Timers
Partial Public Class Evolution
    Inherits UnitBaseControl

    ''' <summary>
    ''' Refreshes only the newly selected tab from the stored flags, because the alert handlers skip
    ''' repainting tabs that are not visible.
    ''' </summary>
    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If Me.Unit Is Nothing Then Exit Sub
            Dim NewIdentifier As Integer = Me.MainTabControl.SelectedIndex
            'UI Section
            Me.Cursor = Windows.Forms.Cursors.WaitCursor
            Dim TabPageChanged As System.Windows.Forms.TabPage = Me.MainTabControl.TabPages(NewIdentifier)

            ' Hides the page while its fields are recoloured and re-enabled, then shows it again
            ' once the refresh is done.
            TabPageChanged.Visible = False
            ' Records the selected tab index in SelectedCollectionIndex before any per-tab refresh
            ' runs.
            Me.SelectedCollectionIndex = NewIdentifier
            Select Case NewIdentifier
                Case 0
                    Me.UpdateOpticLevelReceivedBackColor()
                    ' Reuses the checkbox handler to reapply the field disabling for each side. It
                    ' reads only the sender's valrevexDpArrayIndex and ignores e, so Nothing is
                    ' passed.
                    Me.CbwEnable_CheckedChanged(Me.EnableL, Nothing)
                    Me.CbwEnable_CheckedChanged(Me.EnableR, Nothing)
                ' The WisVT tab rebuilds its panel visibility from m_CbwLeftEnabled and
                ' m_CbwRightEnabled.
                Case 1
                    Me.UpdateWisVTStatusTestsView()
            End Select
            'End UI Section
            TabPageChanged.Visible = True
            Me.Cursor = Windows.Forms.Cursors.Default
        Catch ex As System.Exception
            Me.TransferError(ex, "MainTab Changed")
        End Try
    End Sub

#Region "Status"

    ''' <summary>
    ''' Receives the optic level alarm flag. Value must convert to Boolean, otherwise the cast
    ''' throws and the error is reported. Index is not used.
    ''' </summary>
    Public Sub OnOpticLevelAlarmAlert(ByVal sender As valrevexObjects.valrevexAlert, ByVal Value As Object, _
                                     ByVal Index As Integer)
        Try
            Dim Newvalue As Boolean = CType(Value, Boolean)
            ' An unchanged value returns early, so repeated alerts cause no repaint.
            If Me.m_OpticLevelAlarm = Newvalue Then Exit Sub
            Me.m_OpticLevelAlarm = Newvalue
            ' Only repaints while tab 0 is shown. Otherwise the new flag is applied by
            ' MainTabControl_SelectedIndexChanged when tab 0 is next selected.
            If Me.MainTabControl.SelectedIndex = 0 Then
                Me.UpdateOpticLevelReceivedBackColor()
            End If
        Catch ex As System.Exception
            Me.TransferError(ex, Me.Name & ".OnOpticLevelAlarmAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as OnOpticLevelAlarmAlert, but for the fail flag, which takes precedence when the
    ''' colours are chosen.
    ''' </summary>
    Public Sub OnOpticLevelFailAlert(ByVal sender As valrevexObjects.valrevexAlert, ByVal Value As Object, _
                                 ByVal Index As Integer)
        Try
            Dim Newvalue As Boolean = CType(Value, Boolean)
            If Me.m_OpticLevelFailAlarm = Newvalue Then Exit Sub
            Me.m_OpticLevelFailAlarm = Newvalue
            If Me.MainTabControl.SelectedIndex = 0 Then
                Me.UpdateOpticLevelReceivedBackColor()
            End If
        Catch ex As System.Exception
            Me.TransferError(ex, Me.Name & ".OnOpticLevelFailAlert")
        End Try
    End Sub
    ''' <summary>
    ''' Chooses OpticRcvLevel colours from the two stored flags. Fail gives red on yellow text. An
    ''' alarm without a fail gives orange. Neither gives the default control colour. Black text is
    ''' used in every non-fail case.
    ''' </summary>
    Private Sub UpdateOpticLevelReceivedBackColor()
        Try
            'Given that the control is now superimposed on others picture boxes on Virtual
            'This control cannot have transparency unless no backimage is planned for this
            'background color is assigned as runtime for the dispplay color only
            If Me.m_OpticLevelFailAlarm Then
                Me.OpticRcvLevel.BackColor = Color.Red
                Me.OpticRcvLevel.ForeColor = Color.Yellow
            Else
                Me.OpticRcvLevel.ForeColor = Color.Black
                ' In VB a True Boolean compares as -1, so this test is met exactly when
                ' m_OpticLevelAlarm is True.
                If Me.m_OpticLevelAlarm < 0 Then
                    Me.OpticRcvLevel.BackColor = Color.Orange
                Else
                    Me.OpticRcvLevel.BackColor = System.Drawing.SystemColors.Control
                End If
            End If
        Catch
            ' Any failure while setting colours falls back to the neutral default colours.
            Me.OpticRcvLevel.BackColor = System.Drawing.SystemColors.Control
            Me.OpticRcvLevel.ForeColor = Color.Black
        End Try
    End Sub

    ''' <summary>
    ''' Repaints the optic level colours whenever the WAN signal status text changes. Errors here
    ''' are swallowed without being reported.
    ''' </summary>
    Private Sub SignalStatus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WanSignalStatus.TextChanged
        Try
            Me.UpdateOpticLevelReceivedBackColor()
        Catch
        End Try
    End Sub
#End Region

#Region "STP"


    ''' <summary>
    ''' When pseudo STP is unchecked, the remote EU MAC address text is disabled and its label
    ''' greyed. Checking it enables both again.
    ''' </summary>
    Private Sub PseudoStpEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PseudoStpEnable.CheckedChanged
        Try
            'Pseudo STP Enable 

            Me.RemoteEuMacAddress.valrevexDisableText = Not CType(Me.PseudoStpEnable, valrevexCheckBox).Checked
            Me.lblRemoteEuMacAddress.Enabled = CType(Me.PseudoStpEnable, valrevexCheckBox).Checked

        Catch ex As System.Exception
            Me.TransferError(ex, Me.Name & ".PseudoStpEnable_CheckedChanged")
        End Try
    End Sub

#End Region

#Region "WisVT Tests"

    ''' <summary>
    ''' Enabling or disabling a CBW side toggles its status, ring, node and port fields together.
    ''' Index 0 is the left side and 1 is the right side.
    ''' </summary>
    Private Sub CbwEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnableL.CheckedChanged, EnableR.CheckedChanged
        Try
            ' A sender that is not a valrevexCheckBox throws here and is reported through
            ' TransferError. Indexes other than 0 and 1 change nothing.
            Dim Sen As valrevexCheckBox = CType(sender, valrevexCheckBox)
            ' The disable flag is the inverse of the check state, so an unchecked box disables the
            ' side's fields.
            Dim cbwDisable As Boolean = Not Sen.Checked
            Select Case Sen.valrevexDpArrayIndex
                Case 0 'CBW Left 
                    Me.StatusL.valrevexDisableText = cbwDisable
                    Me.RingL.valrevexDisableText = cbwDisable
                    Me.NodeL.valrevexDisableText = cbwDisable
                    Me.CbwPortL.valrevexDisableText = cbwDisable
                Case 1 'CBW right
                    Me.StatusR.valrevexDisableText = cbwDisable
                    Me.RingR.valrevexDisableText = cbwDisable
                    Me.NodeR.valrevexDisableText = cbwDisable
                    Me.CbwPortR.valrevexDisableText = cbwDisable
            End Select

        Catch ex As System.Exception
            Me.TransferError(ex, Me.Name & ".CbwEnable_CheckedChanged")
        End Try
    End Sub


    ''' <summary>
    ''' The VLAN id field and its label are enabled only while TaggedEnable is checked.
    ''' </summary>
    Private Sub TaggedEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaggedEnable.CheckedChanged
        Try
            'Tagged Enable 
            Me.VLanId.valrevexDisableText = Not CType(Me.TaggedEnable, valrevexCheckBox).Checked
            Me.lblVlanId.Enabled = CType(Me.TaggedEnable, valrevexCheckBox).Checked
        Catch ex As System.Exception
            Me.TransferError(ex, Me.Name & ".TaggedEnable_CheckedChanged")
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' Stores the CBW enable flag for the side given by Index: 0 is left and 1 is right. Any other
    ''' index is ignored. The test panels are redrawn only when the value changes and tab 1 is
    ''' selected.
    ''' </summary>
    Public Sub OnCbwEnabledAlert(ByVal sender As valrevexObjects.valrevexAlert, ByVal Value As Object, _
                                     ByVal Index As Integer)
        Try
            Dim NewEnableValue As Boolean = CType(Value, Boolean)
            Select Case Index
                Case 0 'left
                    If Me.m_CbwLeftEnabled <> NewEnableValue Then
                        Me.m_CbwLeftEnabled = NewEnableValue
                        If Me.MainTabControl.SelectedIndex = 1 Then
                            UpdateWisVTStatusTestsView()
                        End If
                    End If
                Case 1 'Right
                    If Me.m_CbwRightEnabled <> NewEnableValue Then
                        Me.m_CbwRightEnabled = NewEnableValue
                        If Me.MainTabControl.SelectedIndex = 1 Then
                            UpdateWisVTStatusTestsView()
                        End If
                    End If
                Case Else
                    Exit Sub
            End Select
        Catch ex As System.Exception
            Me.TransferError(ex, Me.Name & ".OnCbwEnabledAlert")
        End Try
    End Sub
    ''' <summary>
    ''' For each side, the test and status panels are shown when that CBW is enabled, and the
    ''' port-disabled labels are shown otherwise. Exactly one item of each pair is visible.
    ''' </summary>
    Public Sub UpdateWisVTStatusTestsView()
        Try
            Me.pnlTestLeft.Visible = Me.m_CbwLeftEnabled
            Me.lblCbwLPortDisabledTest.Visible = Not Me.m_CbwLeftEnabled
            Me.pnlStatusLeft.Visible = Me.m_CbwLeftEnabled
            Me.lblCbwLPortDisabledStatus.Visible = Not Me.m_CbwLeftEnabled

            Me.pnlTestRight.Visible = Me.m_CbwRightEnabled
            Me.lblCbwRPortDisabledTest.Visible = Not Me.m_CbwRightEnabled
            Me.pnlStatusRight.Visible = Me.m_CbwRightEnabled
            Me.lblCbwRPortDisabledStatus.Visible = Not Me.m_CbwRightEnabled
        Catch ex As System.Exception
            Me.TransferError(ex, Me.Name & ".UpdateWisVTStatusTestsView")

        End Try
    End Sub

    ''' <summary>
    ''' Shows which CBW and VT a hovered label belongs to. Its Tag must convert to Integer. For
    ''' example, a Tag of 5 gives "CBW-L VT#5" and a Tag of 30 gives "CBW-R VT#30".
    ''' </summary>
    Private Sub lblVtStatus_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblVt1.MouseEnter, lblVt2.MouseEnter, lblVt3.MouseEnter, lblVt5.MouseEnter, lblVt6.MouseEnter, lblVt7.MouseEnter, lblVt9.MouseEnter, lblVt11.MouseEnter, lblVt12.MouseEnter, lblVt13.MouseEnter
        Try
            Dim Sen As Label = CType(sender, Label)
            Dim VtIndex As Integer = CType(Sen.Tag, Integer)
            ' Indexes below 29 are labelled as the left CBW, and all others as the right.
            Dim CBW As String = IIf(VtIndex < 29, "L", "R")
            Me.lblHelp.Text = String.Format("CBW-{0} VT#{1}", CBW, VtIndex)

        Catch ex As System.Exception
            Me.TransferError(ex, Me.Name & ".lblVtStatus_MouseEnter")
        End Try
    End Sub

    ''' <summary>
    ''' Clears the hover text set by lblVtStatus_MouseEnter.
    ''' </summary>
    Private Sub lblVtStatus_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblVt1.MouseLeave, lblVt2.MouseLeave, lblVt3.MouseLeave, lblVt5.MouseLeave, lblVt6.MouseLeave, lblVt7.MouseLeave, lblVt9.MouseLeave, lblVt11.MouseLeave, lblVt12.MouseLeave, lblVt13.MouseLeave
        Try
            Me.lblHelp.Text = ""
        Catch ex As System.Exception
            Me.TransferError(ex, Me.Name & ".lblVtStatus_MouseLeave")
        End Try
    End Sub

    ''' <summary>
    ''' Disables the matching LAN port status text when its enable box is unchecked. Index 0 is Lan1
    ''' and 1 is Lan2. Other indexes change nothing.
    ''' </summary>
    Private Sub LanPortEnableLan_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LanPortEnableLan1.CheckedChanged, LanPortEnableLan2.CheckedChanged
        Try
            Dim Sen As valrevexCheckBox = CType(sender, valrevexCheckBox)
            ' Despite its name, this holds the disable flag: True when the box is unchecked.
            Dim newEnable As Boolean = Not Sen.Checked
            Select Case Sen.valrevexDpArrayIndex
                Case 0 'lan1
                    Me.LanPortStatusLan1.valrevexDisableText = newEnable
                Case 1 'Lan2
                    Me.LanPortStatusLan2.valrevexDisableText = newEnable
            End Select
        Catch ex As System.Exception
            Me.TransferError(ex, Me.Name & ".LanPortEnableLan_CheckedChanged")
        End Try
    End Sub

#Region "Package versions"
    ''' <summary>
    ''' A version text of "-" disables the package 1 status field. Empty text is ignored, so the
    ''' previous disable state is kept.
    ''' </summary>
    Private Sub Package1Version_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Package1Version.TextChanged
        Try
            If Me.Unit Is Nothing Then Exit Sub
            If Me.Package1Version Is Nothing OrElse Me.Package1Version.Text = "" Then Exit Sub
            Me.Package1Status.valrevexDisableText = (Me.Package1Version.Text = "-")

        Catch ex As System.Exception
            Me.TransferError(ex, Me.Name & ".Package1Version_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same rule as Package1Version_TextChanged, applied to package 2.
    ''' </summary>
    Private Sub Package2Version_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Package2Version.TextChanged
        Try
            If Me.Unit Is Nothing Then Exit Sub
            If Me.Package2Version Is Nothing OrElse Me.Package2Version.Text = "" Then Exit Sub
            Me.Package2Status.valrevexDisableText = (Me.Package2Version.Text = "-")
        Catch ex As System.Exception
            Me.TransferError(ex, Me.Name & ".Package2Version_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Chooses between the reboot control and the boot package control for package 1, based on the
    ''' status value.
    ''' </summary>
    Private Sub Package1Status_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Package1Status.TextChanged
        Try
            If Me.Unit Is Nothing Then Exit Sub
            If Me.Package1Status Is Nothing OrElse Me.Package1Status.Text = "" Then Exit Sub


            Dim IsInbootSeq As Boolean = False
            Dim canRaise As Boolean = True
            ' A disabled status, which follows a "-" version, is treated as in a boot sequence and
            ' not rebootable. Boot package 1 is then shown but disabled.
            If Me.Package1Status.valrevexDisableText Then
                IsInbootSeq = True
                canRaise = False
            Else
                ' The integer comes from ValueTag for the displayed text. For example, 1 offers
                ' reboot. 2 shows boot package 1 enabled. 3 or more shows boot package 1 disabled.
                Dim newValue As Integer = Me.Package1Status.ValueTag(Me.Package1Status.Text)
                IsInbootSeq = newValue > 2 '>= SubScriptVersion.SubScriptVersionReady
                canRaise = newValue = 1 'SubScriptVersion.SubScriptVersionOld = newvalue
            End If
            ' Reboot1 and BootPackage1 are always set as opposites, so only one of them is visible
            ' at a time.
            If canRaise Then
                Me.Reboot1.Visible = True
                Me.Reboot1.valrevexDisableText = False
                Me.BootPackage1.Visible = False
                Me.BootPackage1.valrevexDisableText = True
            Else
                Me.Reboot1.Visible = False
                Me.Reboot1.valrevexDisableText = True
                Me.BootPackage1.Visible = True
                Me.BootPackage1.valrevexDisableText = IsInbootSeq
            End If

        Catch ex As System.Exception
            Me.TransferError(ex, Me.Name & ".Package1Status_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same decision as Package1Status_TextChanged, applied to Reboot2 and BootPackage2.
    ''' </summary>
    Private Sub Package2Status_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Package2Status.TextChanged
        Try
            If Me.Unit Is Nothing Then Exit Sub
            If Me.Package2Status Is Nothing OrElse Me.Package2Status.Text = "" Then Exit Sub


            Dim IsInbootSeq As Boolean = False
            Dim canRaise As Boolean = True
            If Me.Package2Status.valrevexDisableText Then
                IsInbootSeq = True
                canRaise = False
            Else
                ' For example, 1 offers reboot, 2 enables boot package 2, and 3 or more shows it
                ' disabled.
                Dim newValue As Integer = Me.Package2Status.ValueTag(Me.Package2Status.Text)
                IsInbootSeq = newValue > 2 '>= SubScriptVersion.SubScriptVersionReady
                canRaise = newValue = 1 'SubScriptVersion.SubScriptVersionOld = newvalue
            End If
            If canRaise Then
                Me.Reboot2.Visible = True
                Me.Reboot2.valrevexDisableText = False
                Me.BootPackage2.Visible = False
                Me.BootPackage2.valrevexDisableText = True
            Else
                Me.Reboot2.Visible = False
                Me.Reboot2.valrevexDisableText = True
                Me.BootPackage2.Visible = True
                Me.BootPackage2.valrevexDisableText = IsInbootSeq
            End If

        Catch ex As System.Exception
            Me.TransferError(ex, Me.Name & ".Package2Status_TextChanged")
        End Try
    End Sub
#End Region

End Class
