' Keeps the two package panels of the SERV2 screen in step with each package's status, and lets
' the user pick a replacement package file. When a status field's text changes, its handler turns
' the text into a number with ValueTag. From that number it sets the panel's reboot caption, the
' upgrade button, the package name field and the version and CRC fields. The upgrade buttons call
' ReplaceFile, which writes the chosen path into the matching package name field. Panels 1 and 2
' run the same logic on separate sets of controls.
Imports VALREVEX.CommTypes
Imports VALREVEX.CommDefs
Imports VALREVEX.DeviceDefs

Partial Public Class SERV2
    Inherits UnitBaseControl

    Private Sub Package1Status_TextChanged(sender As Object, e As EventArgs) Handles Package1Status.TextChanged
        Try
            ' Returns without changing any control when no unit is attached or the status text is
            ' empty, so the panel keeps its previous state.
            If Unit Is Nothing Then Exit Sub
            If Package1Status Is Nothing OrElse Package1Status.Text = "" Then Exit Sub
            Dim enab As Boolean
            Dim st As Integer = Package1Status.ValueTag(Package1Status.Text)
            ' Any status above 2 sets valrevexDisableText on the version and CRC fields; statuses 0
            ' to 2 clear it.
            enab = (st > 2)
            Package1Version.valrevexDisableText = enab
            Package1CRC1.valrevexDisableText = enab
            ' Status 1 keeps the reboot control enabled with the plain "Reboot" caption, and locks
            ' the upgrade button and package name. Status 2 enables everything. Any other value,
            ' such as 0 or 3, disables the reboot control but leaves upgrade available; for
            ' example, st = 3 disables version, CRC and reboot together.
            Select Case st
                Case 1
                    Reboot1.valrevexDisableText = False
                    Reboot1.Text = "Reboot"
                    btnUpgrade1.Enabled = False
                    lblPackageName1.Enabled = False
                    PackageName1.valrevexDisableText = True
                Case 2
                    Reboot1.valrevexDisableText = False
                    Reboot1.Text = "Reboot with this package"
                    btnUpgrade1.Enabled = True
                    lblPackageName1.Enabled = True
                    PackageName1.valrevexDisableText = False
                Case Else
                    Reboot1.valrevexDisableText = True
                    Reboot1.Text = "Reboot with this package"
                    btnUpgrade1.Enabled = True
                    lblPackageName1.Enabled = True
                    PackageName1.valrevexDisableText = False
            End Select
        Catch ex As Exception
            ' Any exception goes to TransferError with the form name and a handler label, so it
            ' does not reach the caller that raised the event.
            TransferError(ex, Me.Name & ".PackageStatus_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same status rules as the panel 1 handler, to the panel 2 controls.
    ''' </summary>
    Private Sub Package2Status_TextChanged(sender As Object, e As EventArgs) Handles Package2Status.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            If Package2Status Is Nothing OrElse Package2Status.Text = "" Then Exit Sub
            Dim enab As Boolean
            Dim st As Integer = Package2Status.ValueTag(Package2Status.Text)
            enab = (st > 2)
            Package2Version.valrevexDisableText = enab
            Package2CRC1.valrevexDisableText = enab
            Select Case st
                Case 1
                    Reboot2.valrevexDisableText = False
                    Reboot2.Text = "Reboot"
                    btnUpgrade2.Enabled = False
                    lblPackageName2.Enabled = False
                    PackageName2.valrevexDisableText = True
                Case 2
                    Reboot2.valrevexDisableText = False
                    Reboot2.Text = "Reboot with this package"
                    btnUpgrade2.Enabled = True
                    lblPackageName2.Enabled = True
                    PackageName2.valrevexDisableText = False
                Case Else
                    Reboot2.valrevexDisableText = True
                    Reboot2.Text = "Reboot with this package"
                    btnUpgrade2.Enabled = True
                    lblPackageName2.Enabled = True
                    PackageName2.valrevexDisableText = False
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".PackageStatus_TextChanged")
        End Try
    End Sub

    Private Sub ReplaceFile(index As Integer)
        Try
            ' Browsing starts at the firmware path on every call; a cancelled dialog or an empty
            ' file name leaves both package name fields unchanged.
            ReplaceFileDialog.InitialDirectory = GetFirmwarePath()
            If ReplaceFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                If ReplaceFileDialog.FileName.Length > 0 Then
                    ' Only index values 1 and 2 select a field, so any other index discards the
                    ' chosen path. Text and Tag both receive the same full path.
                    If index = 1 Then
                        PackageName1.Text = ReplaceFileDialog.FileName
                        PackageName1.Tag = ReplaceFileDialog.FileName
                    End If
                    If index = 2 Then
                        PackageName2.Text = ReplaceFileDialog.FileName
                        PackageName2.Tag = ReplaceFileDialog.FileName
                    End If
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ReplaceFile")
        End Try
    End Sub
    Private Sub btnUpgrade1_Click(sender As Object, e As EventArgs) Handles btnUpgrade1.Click
        ReplaceFile(1)
    End Sub

    Private Sub btnUpgrade2_Click(sender As Object, e As EventArgs) Handles btnUpgrade2.Click
        ReplaceFile(2)
    End Sub

End Class
