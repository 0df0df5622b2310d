' Handles the OC48 screen's reactions to unit alerts and user input. The security checkbox enables
' or disables the attempt-count fields. CRC alerts recolour the package CRC fields, but only while
' tab 7 is selected. Version and sub-version alerts cache their values and rerun the package
' status text handlers whenever a value changes. STS type alerts go to the TSI backup view used on
' tab 8, TSI edits set the commit flag, and hovering over the wavelength field shows help text.
' Option Strict Off lets each alert's Object value convert at run time through CBool or CInt.
Option Strict Off
Option Explicit On
Imports VALREVEX.Service
Imports VALREVEX.Service.Extensions
Partial Public Class OC48
    Inherits UnitBaseControl

#Region "Secure Access"


    ' We'll disable the Invalid attempts and Clear attempts fields until a password is entered
    Private Sub EnableSecureAccess_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnableSecureAccess.CheckedChanged
        ' When no unit is bound, the handler exits and both attempt fields keep their current
        ' state.
        Try
            If Unit Is Nothing Then Exit Sub

            ' Both fields follow the same checkbox inversely: when it is checked their text is
            ' enabled, and when it is unchecked the text is disabled.
            InvalidAttempts.valrevexDisableText = Not EnableSecureAccess.Checked
            ClearInvalidAttempts.valrevexDisableText = Not EnableSecureAccess.Checked

        Catch ex As Exception
            ' Exceptions go to TransferError along with the handler's qualified name, so the
            ' failure is reported and not raised to the caller.
            TransferError(ex, Name & ".EnableSecureAccess_CheckedChanged")
        End Try
    End Sub
#End Region

#Region "Package CRC Failures"
    ''' <summary>
    ''' Index picks one of the three package 1 CRC fields (0 to 2); any other index matches no Case
    ''' and changes nothing. Colours are only applied while tab 7 is selected, so alerts that arrive
    ''' on other tabs leave stale colours until the next alert comes in on tab 7.
    ''' </summary>
    Public Sub OnPackage1CRCFailedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)

        Try
            If Unit Is Nothing Then Exit Sub

            ' The conversion runs before the tab check, so a Value that cannot convert to Boolean
            ' goes to the outer catch even when tab 7 is hidden.
            Dim CRCFailed As Boolean = CBool(Value)

            If MainTabControl.SelectedIndex <> 7 Then Exit Sub
            Try
                Select Case Index
                    Case 0
                        ' Plain And evaluates both operands. A field is shown red on yellow only
                        ' if it is enabled and its CRC failed; for example, a failure on a
                        ' disabled field gets the neutral control colours.
                        If Not Package1CRC1.valrevexDisableText And CRCFailed Then
                            Package1CRC1.BackColor = Color.Red
                            Package1CRC1.ForeColor = Color.Yellow
                        Else
                            Package1CRC1.BackColor = SystemColors.Control
                            Package1CRC1.ForeColor = Color.Black
                        End If
                    Case 1
                        If Not Package1CRC2.valrevexDisableText And CRCFailed Then
                            Package1CRC2.BackColor = Color.Red
                            Package1CRC2.ForeColor = Color.Yellow
                        Else
                            Package1CRC2.BackColor = SystemColors.Control
                            Package1CRC2.ForeColor = Color.Black
                        End If
                    Case 2
                        If Not Package1CRC3.valrevexDisableText And CRCFailed Then
                            Package1CRC3.BackColor = Color.Red
                            Package1CRC3.ForeColor = Color.Yellow
                        Else
                            Package1CRC3.BackColor = SystemColors.Control
                            Package1CRC3.ForeColor = Color.Black
                        End If

                End Select
            Catch
                ' Suppress error in Designer
            End Try

        Catch ex As Exception
            ' Only errors from before the inner Try reach this handler, such as the CBool
            ' conversion or reading Unit or MainTabControl; errors from the colour changes are
            ' swallowed by the inner catch.
            TransferError(ex, Name & ".OnPackage1CRCFailedAlert")
        End Try

    End Sub
    ''' <summary>
    ''' Works like the package 1 handler but for the package 2 CRC fields, with the same tab 7 guard
    ''' and the same colour rules.
    ''' </summary>
    Public Sub OnPackage2CRCFailedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)

        Try
            If Unit Is Nothing Then Exit Sub

            Dim CRCFailed As Boolean = CBool(Value)
            If MainTabControl.SelectedIndex <> 7 Then Exit Sub
            Try
                Select Case Index
                    Case 0
                        If Not Package2CRC1.valrevexDisableText And CRCFailed Then
                            Package2CRC1.BackColor = Color.Red
                            Package2CRC1.ForeColor = Color.Yellow
                        Else
                            Package2CRC1.BackColor = SystemColors.Control
                            Package2CRC1.ForeColor = Color.Black
                        End If
                    Case 1
                        If Not Package2CRC2.valrevexDisableText And CRCFailed Then
                            Package2CRC2.BackColor = Color.Red
                            Package2CRC2.ForeColor = Color.Yellow
                        Else
                            Package2CRC2.BackColor = SystemColors.Control
                            Package2CRC2.ForeColor = Color.Black
                        End If
                    Case 2
                        If Not Package2CRC3.valrevexDisableText And CRCFailed Then
                            Package2CRC3.BackColor = Color.Red
                            Package2CRC3.ForeColor = Color.Yellow
                        Else
                            Package2CRC3.BackColor = SystemColors.Control
                            Package2CRC3.ForeColor = Color.Black
                        End If

                End Select
            Catch
                ' Suppress error in Designer
            End Try

        Catch ex As Exception
            TransferError(ex, Name & ".OnPackage2CRCFailedAlert")
        End Try

    End Sub
#End Region

#Region "Firmware Version"
    ''' <summary>
    ''' Index is ignored. The status handler reruns only when the version actually changes, so
    ''' repeated alerts with the same value cause no redraw.
    ''' </summary>
    Public Sub OnPackage1VersionAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            If Unit Is Nothing Then Exit Sub

            ' CInt rounds half to even, so for example 2.5 becomes 2 and 3.5 becomes 4 before the
            ' comparison.
            Dim Version As Integer = CInt(Value)
            If m_Package1Version <> Version Then
                m_Package1Version = Version
                ' The handler is called with Nothing for both sender and event arguments and
                ' rebuilds the status text from the cached version fields.
                Package1Status_TextChanged(Nothing, Nothing)
            End If

        Catch ex As Exception
            TransferError(ex, Name & ".OnPackage1VersionAlert")
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same cache-and-refresh pattern for package 2's version.
    ''' </summary>
    Public Sub OnPackage2VersionAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            If Unit Is Nothing Then Exit Sub

            Dim Version As Integer = CInt(Value)
            If m_Package2Version <> Version Then
                m_Package2Version = Version
                Package2Status_TextChanged(Nothing, Nothing)
            End If

        Catch ex As Exception
            TransferError(ex, Name & ".OnPackage2VersionAlert")
        End Try
    End Sub
    ''' <summary>
    ''' Updates package 1's sub-version cache and calls the same status handler as the package 1
    ''' version alert, so either change refreshes the same text.
    ''' </summary>
    Public Sub OnPackage1SubVersionAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            If Unit Is Nothing Then Exit Sub

            Dim Version As Integer = CInt(Value)
            If m_Package1SubVersion <> Version Then
                m_Package1SubVersion = Version
                Package1Status_TextChanged(Nothing, Nothing)
            End If

        Catch ex As Exception
            TransferError(ex, Name & ".OnPackage1SubVersionAlert")
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same cache-and-refresh pattern for package 2's sub-version.
    ''' </summary>
    Public Sub OnPackage2SubVersionAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            If Unit Is Nothing Then Exit Sub

            Dim Version As Integer = CInt(Value)
            If m_Package2SubVersion <> Version Then
                m_Package2SubVersion = Version
                Package2Status_TextChanged(Nothing, Nothing)
            End If

        Catch ex As Exception
            TransferError(ex, Name & ".OnPackage2SubVersionAlert")
        End Try
    End Sub
#End Region

#Region "STS3/STS1 Type"
    ''' <summary>
    ''' Unlike the other alert handlers, this one does not check for a bound unit. The value is
    ''' passed to TsiBackup only while tab 8 is selected and is not cached here, so alerts that
    ''' arrive on other tabs are not kept by this handler.
    ''' </summary>
    Public Sub OnSts3TypeBackupAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try

            Dim Version As Integer = CInt(Value)
            If MainTabControl.SelectedIndex <> 8 Then Exit Sub
            TsiBackup.SetSts3TypeIsSts1(Index, Version)

        Catch ex As Exception
            TransferError(ex, Name & ".OnSts3TypeBackupAlert")
        End Try
    End Sub
    ''' <summary>
    ''' The STS type for each index is stored in m_StsTypeBackup on every tab; only the port view
    ''' refresh depends on tab 8. A repeated value exits early, so unchanged alerts do not cause a
    ''' refresh.
    ''' </summary>
    Public Sub OnSts1TypeBackupAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim STSType As Boolean = CBool(Value)
            If m_StsTypeBackup.GetSTSBulk(Index) = STSType Then Exit Sub

            m_StsTypeBackup.SetSTSBulk(Index, STSType)
            If MainTabControl.SelectedIndex = 8 Then TsiBackup.RefreshPortView()

        Catch ex As Exception
            TransferError(ex, Name & ".OnSts1TypeBackupAlert")
        End Try
    End Sub
#End Region


#Region "TSI"
    ''' <summary>
    ''' Only a true edit sets Committed; a false edit leaves the flag as it is, so this handler
    ''' never clears it.
    ''' </summary>
    Private Sub OnTSIEdited(ByVal IsEdited As Boolean)
        Try
            If IsEdited Then m_Commit.Committed = True

        Catch ex As Exception
            TransferError(ex, Name & ".OnTSIEdited")
        End Try
    End Sub

#End Region

#Region "MouseOver"
    ''' <summary>
    ''' Each substring is tested in order and the first match wins. For example, "50 um" matches "0
    ''' um" and gives the 50 um message, while "62.5 um" skips that test and matches ".5 um".
    ''' Contains is case-sensitive, which is why "issing" matches both "Missing" and "missing". Text
    ''' that matches nothing gets the unknown message.
    ''' </summary>
    Private Sub Wavelength_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Wavelength.MouseEnter
        If Wavelength.Text.Contains("issing") Then
            lblHelp.Text = "SFP module is missing"
        ElseIf Wavelength.Text.Contains("0 um") Then
            lblHelp.Text = "This SFP module is specified for 50 um multi-mode fiber"
        ElseIf Wavelength.Text.Contains(".5 um") Then
            lblHelp.Text = "This SFP module is specified for 62.5 um multi-mode fiber"
        ElseIf Wavelength.Text.Contains("127") Then
            lblHelp.Text = "This SFP module is specified for CWDM channel at 1270 nm"
        ElseIf Wavelength.Text.Contains("129") Then
            lblHelp.Text = "This SFP module is specified for CWDM channel at 1290 nm"
        ElseIf Wavelength.Text.Contains("131") Then
            ' OrElse skips reading Unit.Version when no unit is bound. Without a unit, or with a
            ' version below 5, the plain 1310 nm text is shown; version 5 and above get the CWDM
            ' wording.
            If Unit Is Nothing OrElse Unit.Version < 5 Then
                lblHelp.Text = "This SFP module is specified for 1310 nm"
            Else
                lblHelp.Text = "This SFP module is specified for CWDM channel at 1310 nm"
            End If
        ElseIf Wavelength.Text.Contains("133") Then
            lblHelp.Text = "This SFP module is specified for CWDM channel at 1330 nm"
        ElseIf Wavelength.Text.Contains("135") Then
            lblHelp.Text = "This SFP module is specified for CWDM channel at 1350 nm"
        ElseIf Wavelength.Text.Contains("137") Then
            lblHelp.Text = "This SFP module is specified for CWDM channel at 1370 nm"
        ElseIf Wavelength.Text.Contains("139") Then
            lblHelp.Text = "This SFP module is specified for CWDM channel at 1390 nm"
        ElseIf Wavelength.Text.Contains("141") Then
            lblHelp.Text = "This SFP module is specified for CWDM channel at 1410 nm"
        ElseIf Wavelength.Text.Contains("143") Then
            lblHelp.Text = "This SFP module is specified for CWDM channel at 1430 nm"
        ElseIf Wavelength.Text.Contains("145") Then
            lblHelp.Text = "This SFP module is specified for CWDM channel at 1450 nm"
        ElseIf Wavelength.Text.Contains("147") Then
            lblHelp.Text = "This SFP module is specified for CWDM channel at 1470 nm (Gray)"
        ElseIf Wavelength.Text.Contains("149") Then
            lblHelp.Text = "This SFP module is specified for CWDM channel at 1490 nm (Violet)"
        ElseIf Wavelength.Text.Contains("151") Then
            lblHelp.Text = "This SFP module is specified for CWDM channel at 1510 nm (Blue)"
        ElseIf Wavelength.Text.Contains("153") Then
            lblHelp.Text = "This SFP module is specified for CWDM channel at 1530 nm (Green)"
        ElseIf Wavelength.Text.Contains("155") Then
            ' Follows the same version rule as 1310 nm: a unit at version 4 shows the plain 1550
            ' nm text, and version 5 or higher shows the CWDM yellow channel text.
            If Unit Is Nothing OrElse Unit.Version < 5 Then
                lblHelp.Text = "This SFP module is specified for 1550 nm"
            Else
                lblHelp.Text = "This SFP module is specified for CWDM channel at 1550 nm (Yellow)"
            End If
        ElseIf Wavelength.Text.Contains("157") Then
            lblHelp.Text = "This SFP module is specified for CWDM channel at 1570 nm (Orange)"
        ElseIf Wavelength.Text.Contains("159") Then
            lblHelp.Text = "This SFP module is specified for CWDM channel at 1590 nm (Red)"
        ElseIf Wavelength.Text.Contains("161") Then
            lblHelp.Text = "This SFP module is specified for CWDM channel at 1610 nm (Brown)"
        Else
            lblHelp.Text = "This SFP module is unknown"
        End If
    End Sub

    Private Sub Wavelength_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Wavelength.MouseLeave
        ' Clearing the label on leave stops the help text from staying on screen after the pointer
        ' moves away from the field.
        lblHelp.Text = ""
    End Sub
#End Region

End Class
