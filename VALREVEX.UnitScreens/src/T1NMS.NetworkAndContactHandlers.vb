' Keeps the screen's controls in step with user choices: toggling IPAddressMode sets which of the
' static or DHCP address fields is visible, and sets the disable-text flag on the DNS name, subnet
' mask, gateway and DNS IP fields. The alarm storage gauge is recoloured each time its percent
' changes. Each of the four input contact force lists converts its chosen text through ValueTag
' and passes the result, with its contact number 1 to 4, to UpdateContactIOControls. The network
' and gauge updates do nothing while Unit is Nothing, and exceptions in these steps are caught and
' ignored.
Partial Public Class T1NMS

    Private Sub IPAddressMode_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IPAddressMode.CheckedChanged
        Call UpdateNetworkfields()
    End Sub

    Private Sub UpdateNetworkfields()

        Try
            ' While Unit is Nothing the six network settings keep whatever state they had.
            If Unit Is Nothing Then Exit Sub
            ' IPAddressVal and DHCPIP take opposite values from the one checkbox, so exactly one
            ' of the two is shown.
            IPAddressVal.Visible = Not IPAddressMode.Checked
            DHCPIP.Visible = IPAddressMode.Checked
            DNSname.valrevexDisableText = IPAddressMode.Checked
            subnetMask.valrevexDisableText = IPAddressMode.Checked
            Gateway.valrevexDisableText = IPAddressMode.Checked
            DNSIP.valrevexDisableText = IPAddressMode.Checked

        Catch
        End Try


    End Sub


    ''' <summary>
    ''' Updates the color of the Alarm Storage memory percentage
    ''' </summary>
    Private Sub UpdateAlarmPecentage()
        Try
            If Unit Is Nothing Then Exit Sub
            System.Console.WriteLine(" *********I am inside the OnPercentChange statment")
            ' The threshold is inclusive: 89 percent stays green, while 90 turns red.
            If Me.AlarmPercent.Percent >= 90 Then
                Me.AlarmPercent.FillColor = Color.Red
            Else
                Me.AlarmPercent.FillColor = Color.Green
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Event Handler for the AlarmPercent Usage
    ''' </summary>
    Private Sub AlarmPercent_PercentChanged(ByVal sender As Object, ByVal e As EventArgs) Handles AlarmPercent.PercentChanged
        Call UpdateAlarmPecentage()
    End Sub

    Private Sub InputCont1Force_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputCont1Force.SelectedIndexChanged
        Try
            Dim idx As Integer
            ' If ValueTag throws for the current text, the Catch skips the contact update.
            idx = InputCont1Force.ValueTag(InputCont1Force.Text)
            Call UpdateContactIOControls(1, idx)
        Catch
        End Try
    End Sub

    Private Sub InputCont2Force_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputCont2Force.SelectedIndexChanged
        Try
            Dim idx As Integer
            idx = InputCont2Force.ValueTag(InputCont2Force.Text)
            Call UpdateContactIOControls(2, idx)
        Catch
        End Try
    End Sub

    Private Sub InputCont3Force_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputCont3Force.SelectedIndexChanged
        Try
            Dim idx As Integer
            idx = InputCont3Force.ValueTag(InputCont3Force.Text)
            Call UpdateContactIOControls(3, idx)
        Catch
        End Try
    End Sub

    Private Sub InputCont4Force_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputCont4Force.SelectedIndexChanged
        Try
            Dim idx As Integer
            idx = InputCont4Force.ValueTag(InputCont4Force.Text)
            Call UpdateContactIOControls(4, idx)
        Catch
        End Try
    End Sub

End Class
