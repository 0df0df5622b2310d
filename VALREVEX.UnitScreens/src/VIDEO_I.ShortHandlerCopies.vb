' Keeps the enabled and visible state of the video setup controls consistent for the three blocks
' MB1, MB2 and SB1 as the user edits them. Handlers shared by several blocks find the right block
' by comparing the sender's Name with a literal string, so renaming a control makes its events
' match no case and do nothing. One rule appears in three handlers: a far port combo is enabled
' only while its spin box is nonzero and the block's group checkbox is checked. Change that
' expression in all three places together, or the combo's state will depend on which event fired
' last.
#Region " VIDEO "
Partial Public Class VIDEO_I
    Inherits UnitBaseControl

    ''' <summary>
    ''' Sets both spin boxes of the block to the checkbox state, then works out each port combo from
    ''' the same flag. The sender is cast to CheckBox, so a valrevexCheckBox must derive from
    ''' CheckBox or this throws InvalidCastException.
    ''' </summary>
    Private Sub GroupEnabledCheckedChanged(sender As Object, e As EventArgs) Handles GroupEnabledMB1.CheckedChanged, GroupEnabledMB2.CheckedChanged
        Select Case DirectCast(sender, CheckBox).Name
            Case "GroupEnabledMB1"
                For Each c As VALREVEXControls.valrevexSpinBoxInt In {FarVnaNumMB1, FarVnaMultMB1}
                    c.Enabled = GroupEnabledMB1.Checked
                Next
                ' Example: with GroupEnabledMB1 checked and FarVnaNumMB1 at 0, the spin box is
                ' enabled but FarVportVnaMB1 stays disabled until the spin box is raised to a
                ' nonzero value, which FarVnaBrdcPortEnable then handles.
                FarVportVnaMB1.Enabled = Not FarVnaNumMB1.Value = 0 AndAlso GroupEnabledMB1.Checked
                FarVportBrdcMB1.Enabled = Not FarVnaMultMB1.Value = 0 AndAlso GroupEnabledMB1.Checked
            Case "GroupEnabledMB2"
                For Each c As VALREVEXControls.valrevexSpinBoxInt In {FarVnaNumMB2, FarVnaMultMB2}
                    c.Enabled = GroupEnabledMB2.Checked
                Next
                FarVportVnaMB2.Enabled = Not FarVnaNumMB2.Value = 0 AndAlso GroupEnabledMB2.Checked
                FarVportBrdcMB2.Enabled = Not FarVnaMultMB2.Value = 0 AndAlso GroupEnabledMB2.Checked
        End Select
    End Sub

    ''' <summary>
    ''' Makes the echo group and the two ESC spin boxes of a block mutually exclusive: while the
    ''' echo group is visible the ESC boxes are disabled, and when it is hidden they are enabled
    ''' again.
    ''' </summary>
    Private Sub grbEcho_VisibleChangedMB(sender As Object, e As EventArgs) Handles grbEchoMB1.VisibleChanged, grbEchoMB2.VisibleChanged
        Select Case DirectCast(sender, GroupBox).Name
            Case "grbEchoMB1"
                ESC1MB1.Enabled = Not grbEchoMB1.Visible
                ESC2MB1.Enabled = Not grbEchoMB1.Visible
            Case "grbEchoMB2"
                ESC1MB2.Enabled = Not grbEchoMB2.Visible
                ESC2MB2.Enabled = Not grbEchoMB2.Visible
        End Select
    End Sub

    Private Sub grbDynamic_VisibleChangedMB(sender As Object, e As EventArgs) Handles grbDynamicMB1.VisibleChanged, grbDynamicMB2.VisibleChanged
        Select Case DirectCast(sender, GroupBox).Name
            Case "grbDynamicMB1"
            Case "grbDynamicMB2"
        End Select
    End Sub

    ''' <summary>
    ''' This handler runs on TextChanged, not on an index change, so setting Text in code also
    ''' triggers it. The "None" case copies the wanted label into the now label.
    ''' </summary>
    Private Sub VideoForceEnabled_SelectedIndexChanged(sender As Object, e As EventArgs) Handles VideoForceEnabled.TextChanged
        Select Case VideoForceEnabled.Text
            Case "None"
                VideoNowEnabled.Text = VideoWantedEnabled.Text
            Case "1 - 1920*1080"
            Case "2 - 1280*720"
            Case "3 - 720*576i"
            Case "4 - 720*576"
            Case "5 - 720*480i"
            Case "6 - 720*480"
        End Select
    End Sub

    Private Sub VideoNowEnabled_SelectedIndexChanged(sender As Object, e As EventArgs) Handles VideoNowEnabled.TextChanged
        Select Case VideoNowEnabled.Text
            Case "1 - 1920*1080"
            Case "2 - 1280*720"
            Case "3 - 720*576i"
            Case "4 - 720*576"
            Case "5 - 720*480i"
            Case "6 - 720*480"
        End Select
    End Sub

    Private Sub VideoWantedEnabled_SelectedIndexChanged(sender As Object, e As EventArgs) Handles VideoWantedEnabled.TextChanged
        Select Case VideoWantedEnabled.Text
            Case "1 - 1920*1080"
            Case "2 - 1280*720"
            Case "3 - 720*576i"
            Case "4 - 720*576"
            Case "5 - 720*480i"
            Case "6 - 720*480"
        End Select
    End Sub

    ''' <summary>
    ''' Both radio buttons raise CheckedChanged on one switch, one for unchecking and one for
    ''' checking, so this runs twice. Each run reads the current mode again, so the second run gives
    ''' the same result as the first. This handler only ever sets Visible to True.
    ''' </summary>
    Private Sub AssignedModeTypeChangedMB1(sender As Object, e As EventArgs) Handles rbVnaMB1.CheckedChanged, rbBroadcastMB1.CheckedChanged
        Select Case AssignedModeTypeMB1
            Case AssignedModeTypeList.VNA
                ' The port combo takes the mode's ToString text as its Value, and its enabled
                ' state follows the shared nonzero-and-checked rule.
                FarVportVnaMB1.Value = AssignedModeTypeMB1.ToString
                FarVportVnaMB1.Enabled = Not FarVnaNumMB1.Value = 0 AndAlso GroupEnabledMB1.Checked
                FarVnaNumMB1.Visible = True
                lblFarVportVnaMB1.Visible = True
                FarVportVnaMB1.Visible = True
                lblFarVnaNumMB1.Visible = True
                lblFarVportVnaMB1.Visible = True
                FarVportVnaMB1.Visible = True
            Case AssignedModeTypeList.Broadcast
                FarVportBrdcMB1.Value = AssignedModeTypeMB1.ToString
                FarVportBrdcMB1.Enabled = Not FarVnaMultMB1.Value = 0 AndAlso GroupEnabledMB1.Checked
                FarVportBrdcMB1.Visible = True
                lblFarVnaMultMB1.Visible = True
                FarVportBrdcMB1.Visible = True
                lblFarVportBrdcMB1.Visible = True
                lblFarVportBrdcMB1.Visible = True
                FarVportBrdcMB1.Visible = True
        End Select
    End Sub

    Private Sub AssignedModeTypeChangedMB2(sender As Object, e As EventArgs) Handles rbVnaMB2.CheckedChanged, rbBroadcastMB2.CheckedChanged
        Select Case AssignedModeTypeMB2
            Case AssignedModeTypeList.VNA
                FarVportVnaMB2.Value = AssignedModeTypeMB2.ToString
                FarVportVnaMB2.Enabled = Not FarVnaNumMB2.Value = 0 AndAlso GroupEnabledMB2.Checked
                FarVnaNumMB2.Visible = True
                lblFarVportVnaMB2.Visible = True
                FarVportVnaMB2.Visible = True
                lblFarVnaNumMB2.Visible = True
                lblFarVportVnaMB2.Visible = True
                FarVportVnaMB2.Visible = True
            Case AssignedModeTypeList.Broadcast
                FarVportBrdcMB2.Value = AssignedModeTypeMB2.ToString
                FarVportBrdcMB2.Enabled = Not FarVnaMultMB2.Value = 0 AndAlso GroupEnabledMB2.Checked
                FarVportBrdcMB2.Visible = True
                lblFarVnaMultMB2.Visible = True
                FarVportBrdcMB2.Visible = True
                lblFarVportBrdcMB2.Visible = True
                lblFarVportBrdcMB2.Visible = True
                FarVportBrdcMB2.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Works like the MB1 handler, but for block SB1. The port combos are gated on GroupEnabledSB1
    ''' here.
    ''' </summary>
    Private Sub AssignedModeTypeChangedSB1(sender As Object, e As EventArgs) Handles rbVnaSB1.CheckedChanged, rbBroadcastSB1.CheckedChanged
        Select Case AssignedModeTypeSB1
            Case AssignedModeTypeList.VNA
                FarVportVnaSB1.Value = AssignedModeTypeSB1.ToString
                FarVportVnaSB1.Enabled = Not FarVnaNumSB1.Value = 0 AndAlso GroupEnabledSB1.Checked
                FarVnaNumSB1.Visible = True
                lblFarVportVnaSB1.Visible = True
                FarVportVnaSB1.Visible = True
                lblFarVnaNumSB1.Visible = True
                lblFarVportVnaSB1.Visible = True
                FarVportVnaSB1.Visible = True
            Case AssignedModeTypeList.Broadcast
                FarVportBrdcSB1.Value = AssignedModeTypeSB1.ToString
                FarVportBrdcSB1.Enabled = Not FarVnaMultSB1.Value = 0 AndAlso GroupEnabledSB1.Checked
                FarVportBrdcSB1.Visible = True
                lblFarVnaMultSB1.Visible = True
                FarVportBrdcSB1.Visible = True
                lblFarVportBrdcSB1.Visible = True
                lblFarVportBrdcSB1.Visible = True
                FarVportBrdcSB1.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' A Num spin box controls its block's VNA port combo, and a Mult spin box controls the
    ''' broadcast port combo. Example: FarVnaMultMB2 goes from 0 to 3 while GroupEnabledMB2 is
    ''' checked, so FarVportBrdcMB2 becomes enabled; back at 0 it is disabled. The sender is cast to
    ''' NumericUpDown, so valrevexSpinBoxInt must derive from it.
    ''' </summary>
    Private Sub FarVnaBrdcPortEnable(sender As Object, e As EventArgs) Handles FarVnaNumMB1.ValueChanged, FarVnaNumMB2.ValueChanged, FarVnaNumSB1.ValueChanged, FarVnaMultMB1.ValueChanged, FarVnaMultMB2.ValueChanged, FarVnaMultSB1.ValueChanged
        Select Case DirectCast(sender, NumericUpDown).Name
            Case "FarVnaNumMB1"
                FarVportVnaMB1.Enabled = Not FarVnaNumMB1.Value = 0 AndAlso GroupEnabledMB1.Checked
            Case "FarVnaNumMB2"
                FarVportVnaMB2.Enabled = Not FarVnaNumMB2.Value = 0 AndAlso GroupEnabledMB2.Checked
            Case "FarVnaNumSB1"
                FarVportVnaSB1.Enabled = Not FarVnaNumSB1.Value = 0 AndAlso GroupEnabledSB1.Checked
            Case "FarVnaMultMB1"
                FarVportBrdcMB1.Enabled = Not FarVnaMultMB1.Value = 0 AndAlso GroupEnabledMB1.Checked
            Case "FarVnaMultMB2"
                FarVportBrdcMB2.Enabled = Not FarVnaMultMB2.Value = 0 AndAlso GroupEnabledMB2.Checked
            Case "FarVnaMultSB1"
                FarVportBrdcSB1.Enabled = Not FarVnaMultSB1.Value = 0 AndAlso GroupEnabledSB1.Checked
        End Select
    End Sub

    Private Sub InterfaceTypeChangedSB(sender As Object, e As EventArgs) Handles InterfaceTypeSB1.TextChanged
        Select Case InterfaceTypeSB1.GetText()
            Case "CINCH"
            Case "COMPONENT"
            Case "RGB"
            Case "SDI"
        End Select
    End Sub

    ''' <summary>
    ''' Runs the text-change handler when a combo becomes visible, so a combo that is shown again is
    ''' processed as if its text had just changed. Hiding a combo does not call it.
    ''' </summary>
    Private Sub AddressModeVisibleChanged(sender As Object, e As EventArgs) Handles AddressModeSB1.VisibleChanged, AddressModeCinSB1.VisibleChanged, AddressModeCoutSB1.VisibleChanged
        If DirectCast(sender, VALREVEXControls.valrevexComboBox).Visible Then Call AddressModeChangedSB(sender, e)
    End Sub

    Private Sub AddressModeChangedSB(sender As Object, e As EventArgs) Handles AddressModeSB1.TextChanged, AddressModeCinSB1.TextChanged, AddressModeCoutSB1.TextChanged
    End Sub

    Private Sub AddressModeChangedMB(sender As Object, e As EventArgs) Handles AddressModeMB1.TextChanged, AddressModeMB2.TextChanged

    End Sub


End Class
#End Region
