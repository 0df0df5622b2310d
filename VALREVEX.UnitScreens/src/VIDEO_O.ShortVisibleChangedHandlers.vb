' Keeps option groups on the VIDEO_O form from showing as enabled when none of their choices can
' be picked. Each handler runs when a group's visibility changes. Only when the group becomes
' visible does it set the group's Enabled to whether any listed choice is enabled. Hiding a group
' leaves its Enabled as it was.
#Region " Import "

Imports VALREVEX.ValrevexControls.Button
Imports VALREVEX.ValrevexControls.RadioButton

#End Region

#Region " VIDEO_O "

Partial Public Class VIDEO_O

#Region " Methods "

#Region " Events "

#Region " Form "

#Region " Button "

    Private Sub AssignedModeType_VisibleChangedMB(ByVal sender As Object, ByVal e As System.EventArgs) Handles pAssignedModeTypeMB1.VisibleChanged, pAssignedModeTypeMB2.VisibleChanged

        Dim AssignedModeType As valrevexRadioGroupBox = CType(sender, valrevexRadioGroupBox)

        If AssignedModeType.Visible Then

            ' For example, if "1-2" and "3-6" are disabled but "1-4" is enabled, the group stays
            ' enabled; OrElse stops at the first enabled choice.
            AssignedModeType.Enabled = AssignedModeType.Items("1-2").Enabled OrElse _
                                       AssignedModeType.Items("1-4").Enabled OrElse _
                                       AssignedModeType.Items("3-6").Enabled
        End If

    End Sub

    Private Sub AssignedModeType_VisibleChangedSB(ByVal sender As Object, ByVal e As System.EventArgs) Handles AssignedModeTypeSB1.VisibleChanged, AssignedModeTypeSB2.VisibleChanged, AssignedModeTypeSB3.VisibleChanged, AssignedModeTypeSB4.VisibleChanged

        Dim AssignedModeType As System.Windows.Forms.GroupBox = CType(sender, System.Windows.Forms.GroupBox)

        If AssignedModeType.Visible Then

            ' Expects the second child (index 1) to hold controls named "1-2", "1-4" and "3-6"; a
            ' missing name yields Nothing, and reading its Enabled throws.
            AssignedModeType.Enabled = AssignedModeType.Controls(1).Controls("1-2").Enabled OrElse _
                                       AssignedModeType.Controls(1).Controls("1-4").Enabled OrElse _
                                       AssignedModeType.Controls(1).Controls("3-6").Enabled
        End If

    End Sub

    Private Sub grbUpdatePeriod_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles grbUpdatePeriodSB1.VisibleChanged, grbUpdatePeriodSB2.VisibleChanged, grbUpdatePeriodSB3.VisibleChanged, grbUpdatePeriodSB4.VisibleChanged

        Dim grbUpdatePeriod As System.Windows.Forms.GroupBox = CType(sender, System.Windows.Forms.GroupBox)

        If grbUpdatePeriod.Visible Then

            ' Only the items at indexes 2 and 3 count; the group is disabled when both are off.
            grbUpdatePeriod.Enabled = CType(grbUpdatePeriod.Controls(1), valrevexRadioGroupBox).Items(2).Enabled OrElse CType(grbUpdatePeriod.Controls(1), valrevexRadioGroupBox).Items(3).Enabled

        End If

    End Sub

#End Region

#End Region

#End Region

#End Region

#Region " Methods "

#Region " Private "

#End Region

#End Region

End Class

#End Region
