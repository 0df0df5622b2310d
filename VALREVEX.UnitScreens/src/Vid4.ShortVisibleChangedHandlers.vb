' Shows the update-period group box that pairs with whichever of the four single assigned-mode
' group boxes has just become visible, and hides the other three.
Partial Public Class Vid4
    Inherits Global.VALREVEX.DotNet.UnitBaseControl

    Private Sub AssignedModeType_VisibleChangedSB(ByVal sender As Object, ByVal e As System.EventArgs) Handles AssignedModeTypeSB1.VisibleChanged, AssignedModeTypeSB2.VisibleChanged, AssignedModeTypeSB3.VisibleChanged, AssignedModeTypeSB4.VisibleChanged
        Dim GB As GroupBox = CType(sender, GroupBox)

        ' Only the box becoming visible drives the choice, so hiding a mode box leaves the
        ' update-period boxes as they were.
        If GB.Visible Then
            ' Each line compares by reference, so exactly one assignment is True; for example,
            ' showing AssignedModeTypeSB3 leaves only grbUpdatePeriodSB3 visible.
            Me.grbUpdatePeriodSB1.Visible = GB Is Me.AssignedModeTypeSB1
            Me.grbUpdatePeriodSB2.Visible = GB Is Me.AssignedModeTypeSB2
            Me.grbUpdatePeriodSB3.Visible = GB Is Me.AssignedModeTypeSB3
            Me.grbUpdatePeriodSB4.Visible = GB Is Me.AssignedModeTypeSB4
        End If

    End Sub

    Private Sub AssignedModeType_VisibleChangedMB(ByVal sender As Object, ByVal e As System.EventArgs) Handles AssignedModeTypeMB1.VisibleChanged, AssignedModeTypeMB2.VisibleChanged
        Dim GB As GroupBox = CType(sender, GroupBox)
        If GB.Visible AndAlso Me.IsHandleCreated Then
        End If
    End Sub

    Private Sub grbUpdatePeriod_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grbUpdatePeriodSB1.VisibleChanged, grbUpdatePeriodSB3.VisibleChanged, grbUpdatePeriodSB2.VisibleChanged, grbUpdatePeriodSB4.VisibleChanged

    End Sub


End Class
