' Keeps the package, secure-access and Tug3/Vc4 controls of the Stm16 screen in step with alert
' values pushed from the unit. Alert handlers convert the incoming Object value, cache it in an m_
' field where a change must be remembered, and then either restyle a control or re-run a status
' handler so the dependent controls are recomputed. Most handlers ignore alerts while no Unit is
' bound, and several act only while a particular MainTabControl page is selected. Exceptions that
' reach a method's outer Catch go to TransferError with a context string.
Option Strict On
Option Explicit On
Imports VALREVEX.ValrevexControls
Imports VALREVEX.ValrevexDefinitions
Imports VALREVEX.ValrevexObjects
Imports VALREVEX.CommonUtils
Partial Public Class Stm16
    Inherits UnitBaseControl

    ''' <summary>
    ''' Recomputes the package 2 controls from the tag of the status text. A tag above 2 greys out
    ''' the version and CRC fields, so tag 3 disables them while tag 2 leaves them editable. Tag 1
    ''' offers Reboot2 instead of BootPackage2. Any other tag hides Reboot2 and shows BootPackage2
    ''' only when package 1 meets the version threshold. The version alert handlers call this with
    ''' Nothing arguments, which works because sender and e are never read.
    ''' </summary>
    Private Sub Package2Status_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Package2Status.TextChanged
        Try
            Dim Tag As Integer
            Dim Disabled As Boolean
            If Unit Is Nothing Then Exit Sub
            If Package2Status Is Nothing Then Exit Sub
            ' An empty text has no tag to look up, so the controls keep their current state.
            If Package2Status.Text = "" Then Exit Sub
            Tag = Package2Status.ValueTag(Package2Status.Text)
            Disabled = (Tag > 2)
            Package2Version.valrevexDisableText = Disabled
            Package2CRC1.valrevexDisableText = Disabled
            Package2CRC2.valrevexDisableText = Disabled
            Package2CRC3.valrevexDisableText = Disabled
            If Tag = 1 Then
                Reboot2.Visible = True
                Reboot2.valrevexDisableText = False
                BootPackage2.Visible = False
                BootPackage2.valrevexDisableText = True
            Else
                ' Boot stays hidden unless package 1 is above version 1, or at version 1 with
                ' subversion 98 or higher. Version 1 with subversion 97 hides it, 1 with 98 shows it,
                ' and 0 with 99 hides it.
                If (m_Package1Version < 1) OrElse _
                   ((m_Package1Version = 1) And (m_Package1SubVersion < 98)) Then
                    BootPackage2.Visible = False
                    BootPackage2.valrevexDisableText = True
                    Reboot2.Visible = False
                    Reboot2.valrevexDisableText = True
                Else
                    Reboot2.Visible = False
                    Reboot2.valrevexDisableText = True
                    BootPackage2.Visible = True
                    ' When shown, the boot button shares the disabled state of the version and CRC
                    ' fields, so a tag of 3 or more leaves it visible but disabled.
                    BootPackage2.valrevexDisableText = Disabled
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".PackageStatus_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' The invalid-attempt counter and its clear button are usable only while secure access is
    ''' checked; unchecking greys out both.
    ''' </summary>
    Private Sub EnableSecureAccess_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnableSecureAccess.CheckedChanged
        Try
            If Unit Is Nothing Then Exit Sub
            InvalidAttempts.valrevexDisableText = Not EnableSecureAccess.Checked
            ClearInvalidAttempts.valrevexDisableText = Not EnableSecureAccess.Checked
        Catch ex As Exception
            TransferError(ex, Name & ".PackageStatus_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Colours one of the three package 1 CRC fields, chosen by Index 0 to 2. A field turns red on
    ''' yellow only when the alert reports a failure and the field is enabled; a cleared flag or a
    ''' disabled field restores the default colours. Any other Index changes nothing.
    ''' </summary>
    Public Sub OnPackage1CRCFailedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim LValue As Boolean

            If Unit Is Nothing Then Exit Sub
            ' Conversion runs before the inner Try, so a value CBool cannot convert reaches
            ' TransferError. Errors raised while colouring are swallowed by the inner empty Catch.
            LValue = CBool(Value)
            ' Alerts that arrive while page 7 is not selected are dropped without being stored, so
            ' the colours reflect only alerts received while that page is shown.
            If MainTabControl.SelectedIndex <> 7 Then Exit Sub
            Try
                Select Case Index
                    Case 0
                        If Not Package1CRC1.valrevexDisableText And LValue = True Then
                            Package1CRC1.BackColor = Color.Red
                            Package1CRC1.ForeColor = Color.Yellow
                        Else
                            Package1CRC1.BackColor = SystemColors.Control
                            Package1CRC1.ForeColor = Color.Black
                        End If
                    Case 1
                        If Not Package1CRC2.valrevexDisableText And LValue = True Then
                            Package1CRC2.BackColor = Color.Red
                            Package1CRC2.ForeColor = Color.Yellow
                        Else
                            Package1CRC2.BackColor = SystemColors.Control
                            Package1CRC2.ForeColor = Color.Black
                        End If
                    Case 2
                        If Not Package1CRC3.valrevexDisableText And LValue = True Then
                            Package1CRC3.BackColor = Color.Red
                            Package1CRC3.ForeColor = Color.Yellow
                        Else
                            Package1CRC3.BackColor = SystemColors.Control
                            Package1CRC3.ForeColor = Color.Black
                        End If
                End Select
            Catch
            End Try
        Catch ex As Exception
            TransferError(ex, Name & ".OnPackage1CRCFailedAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Same colouring rules as the package 1 handler, applied to the package 2 CRC fields.
    ''' </summary>
    Public Sub OnPackage2CRCFailedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim LValue As Boolean

            If Unit Is Nothing Then Exit Sub
            LValue = CBool(Value)
            If MainTabControl.SelectedIndex <> 7 Then Exit Sub
            Try
                Select Case Index
                    Case 0
                        If Not Package2CRC1.valrevexDisableText And LValue = True Then
                            Package2CRC1.BackColor = Color.Red
                            Package2CRC1.ForeColor = Color.Yellow
                        Else
                            Package2CRC1.BackColor = SystemColors.Control
                            Package2CRC1.ForeColor = Color.Black
                        End If
                    Case 1
                        If Not Package2CRC2.valrevexDisableText And LValue = True Then
                            Package2CRC2.BackColor = Color.Red
                            Package2CRC2.ForeColor = Color.Yellow
                        Else
                            Package2CRC2.BackColor = SystemColors.Control
                            Package2CRC2.ForeColor = Color.Black
                        End If
                    Case 2
                        If Not Package2CRC3.valrevexDisableText And LValue = True Then
                            Package2CRC3.BackColor = Color.Red
                            Package2CRC3.ForeColor = Color.Yellow
                        Else
                            Package2CRC3.BackColor = SystemColors.Control
                            Package2CRC3.ForeColor = Color.Black
                        End If
                End Select
            Catch
            End Try
        Catch ex As Exception
            TransferError(ex, Name & ".OnPackage2CRCFailedAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Caches the package 1 version and re-runs the package 1 status handler only when the value
    ''' changes, so repeated identical alerts cause no recomputation.
    ''' </summary>
    Public Sub OnPackage1VersionAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim LValue As Integer

            If Unit Is Nothing Then Exit Sub
            LValue = CInt(Value)
            If m_Package1Version <> LValue Then
                m_Package1Version = LValue
                Package1Status_TextChanged(Nothing, Nothing)
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnPackage1VersionAlert")
        End Try
    End Sub

    ''' <summary>
    ''' A changed package 2 version re-runs Package2Status_TextChanged, which recomputes the package
    ''' 2 controls from the current status text.
    ''' </summary>
    Public Sub OnPackage2VersionAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim LValue As Integer

            If Unit Is Nothing Then Exit Sub
            LValue = CInt(Value)
            If m_Package2Version <> LValue Then
                m_Package2Version = LValue
                Package2Status_TextChanged(Nothing, Nothing)
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnPackage2VersionAlert")
        End Try
    End Sub

    ''' <summary>
    ''' The cached subversion is also read by Package2Status_TextChanged when deciding whether
    ''' BootPackage2 may appear. A change here re-runs only the package 1 status handler.
    ''' </summary>
    Public Sub OnPackage1SubVersionAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim LValue As Integer

            If Unit Is Nothing Then Exit Sub
            LValue = CInt(Value)
            If m_Package1SubVersion <> LValue Then
                m_Package1SubVersion = LValue
                Package1Status_TextChanged(Nothing, Nothing)
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnPackage1VersionAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Package 2 counterpart of the subversion handler.
    ''' </summary>
    Public Sub OnPackage2SubVersionAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim LValue As Integer

            If Unit Is Nothing Then Exit Sub
            LValue = CInt(Value)
            If m_Package2SubVersion <> LValue Then
                m_Package2SubVersion = LValue
                Package2Status_TextChanged(Nothing, Nothing)
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnPackage2VersionAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Updates the Tug3 flag at Index in m_Tug3TypeMain whenever it changes, even while its page is
    ''' hidden. TsiMain's port view is redrawn only when page 2 is on screen. Unlike the package
    ''' handlers, this one does not check Unit.
    ''' </summary>
    Public Sub OnTug3TypeMainAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim LValue As Boolean

            LValue = CBool(Value)
            If m_Tug3TypeMain.GetSTSBulk(Index) <> LValue Then
                m_Tug3TypeMain.SetSTSBulk(Index, LValue)
                If MainTabControl.SelectedIndex = 2 Then
                    TsiMain.RefreshPortView()
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnTug3TypeMainAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Passes the value straight to TsiBackup without caching it, and only while page 8 is
    ''' selected, so values received on other pages are not applied here.
    ''' </summary>
    Public Sub OnVc4TypeBackupAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim LValue As Integer

            LValue = CInt(Value)
            If MainTabControl.SelectedIndex <> 8 Then Exit Sub
            TsiBackup.SetVc4TypeIsTug3(Index, LValue)
        Catch ex As Exception
            TransferError(ex, Name & ".OnVc4TypeBackupAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Backup counterpart of the main Tug3 handler. m_Tug3TypeBackup is updated on every change,
    ''' and TsiBackup redraws only while page 8 is shown.
    ''' </summary>
    Public Sub OnTug3TypeBackupAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim LValue As Boolean

            LValue = CBool(Value)
            If m_Tug3TypeBackup.GetSTSBulk(Index) <> LValue Then
                m_Tug3TypeBackup.SetSTSBulk(Index, LValue)
                If MainTabControl.SelectedIndex = 8 Then
                    TsiBackup.RefreshPortView()
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnTug3TypeBackupAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Sets m_Commit.Committed when the TSI reports an edit. A False report leaves the flag
    ''' untouched, so this handler never resets it.
    ''' </summary>
    Private Sub OnTSIEdited(ByVal IsEdited As Boolean)
        Try
            If IsEdited = True Then m_Commit.Committed = True
        Catch ex As Exception
            TransferError(ex, Name & ".OnTSIEdited")
        End Try
    End Sub

End Class
