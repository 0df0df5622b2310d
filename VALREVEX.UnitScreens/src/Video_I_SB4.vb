' Routes events from the fourth stream-broadcast panel's controls into shared handlers of the same
' partial class, with the interface-type, parity and data-out handlers also covering the first
' three panels. Most handlers first check the visibility flag (the field or the VisibleProp
' property) and do nothing while it is false, so changes made while the screen is hidden are not
' forwarded. The multiplier handler keeps the broadcast-port selector and the stored count for
' StreamBroadcast(4) in step with the multiplier value.
Partial Public Class VIDEO_I
    Inherits UnitBaseControl

#Region "StreamBroadcast4 Event"
    Private Sub GroupEnabledCheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles GroupEnabledSB4.CheckedChanged
        If Not _VisibleProp Then Exit Sub
    End Sub

    Private Sub grbDynamic_VisibleChangedSB(ByVal sender As Object, ByVal e As EventArgs) Handles grbDynamicSB4.VisibleChanged
        If _VisibleProp Then grbDynamic_VisibleChanged(sender, e)
    End Sub

    Private Sub grbEcho_VisibleChangedSB(ByVal sender As Object, ByVal e As EventArgs) Handles grbEchoSB4.VisibleChanged
        If _VisibleProp Then grbEcho_VisibleChanged(sender, e)
    End Sub
    Private Sub AddressModeVisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles AddressModeCinSB4.VisibleChanged, AddressModeCoutSB4.VisibleChanged
        If _VisibleProp Then AddressModeVisibleChanges(sender, e)
    End Sub

    Private Sub FarVnaBrdcPortEnable(ByVal sender As Object, ByVal e As EventArgs) Handles FarVnaMultSB4.ValueChanged
        ' With a multiplier of 2 or more, the port selector is enabled at its first entry and the
        ' count is loaded from the stored value; with 1 or less, the selector is disabled and
        ' cleared to -1 and the count is forced to 1.
        If FarVnaMultSB4.Value > 1 Then
            If Not FarVportBrdcSB4.Enabled Then FarVportBrdcSB4.Enabled = True
            FarVportBrdcSB4.SelectedIndex = 0
            FarVnaNumSB4.Value = VALREVEX.FarVnaNumProp(VALREVEX.StreamBroadcast(4))
        Else
            If FarVportBrdcSB4.Enabled Then FarVportBrdcSB4.Enabled = False
            FarVportBrdcSB4.SelectedIndex = -1
            FarVnaNumSB4.Value = 1
        End If
        ' FarVnaNum_ValueChanged is detached only while the count is written back to the stored
        ' property, then reattached.
        RemoveHandler FarVnaNumSB4.ValueChanged, AddressOf FarVnaNum_ValueChanged
        VALREVEX.FarVnaNumProp(VALREVEX.StreamBroadcast(4)) = FarVnaNumSB4.Value
        AddHandler FarVnaNumSB4.ValueChanged, AddressOf FarVnaNum_ValueChanged
    End Sub

    Private Sub InterfaceTypeChangedDP(ByVal sender As Object, ByVal e As EventArgs) Handles InterfaceTypeDataSB1.TextChanged, InterfaceTypeDataSB2.TextChanged, InterfaceTypeDataSB3.TextChanged, InterfaceTypeDataSB4.TextChanged
        If VisibleProp = False Then Exit Sub
        ' Late-bound, so any sender must expose Name and Text, and the shared handler can use the
        ' name to tell panels apart.
        InterfaceTypeChanged(sender.Name, sender.Text)
    End Sub
    Private Sub ParityChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ParitySB1.TextChanged, ParitySB2.TextChanged, ParitySB3.TextChanged, ParitySB4.TextChanged
        If VisibleProp = False Then Exit Sub
        ' The selected index is passed, not the text, so every sender must expose SelectedIndex.
        ParityChangedData(sender.Name, sender.SelectedIndex)
    End Sub
    Private Sub DataOutChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataOutSB1.TextChanged, DataOutSB2.TextChanged, DataOutSB3.TextChanged, DataOutSB4.TextChanged
        If VisibleProp = False Then Exit Sub
        DataOutChangedData(sender.Name, sender.SelectedIndex)
    End Sub
    Private Sub AssignedModeTypeChangedSB4(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbVnaSB4.CheckedChanged, rbBroadcastSB4.CheckedChanged
        If _VisibleProp Then AssignedModeTypeChanged(sender, e)
    End Sub
    Private Sub AddressModeChangedSB(ByVal sender As Object, ByVal e As EventArgs) Handles AddressModeCinSB4.TextChanged, AddressModeCoutSB4.TextChanged
        If _VisibleProp Then AddressModeChanges(sender, e)
    End Sub

#End Region

End Class
