' Drives the IPSU configuration screen, with one datapoint collection per tab page. A third TBOS
' page is added only for local units. The hardware version picks a firmware folder, and the newest
' .bin file in it is offered as an upgrade target. When the unit is configured, a firmware upgrade
' and a clock set run first, and then the base configure step runs. If network-related fields were
' edited, the unit is then reset, or the user is told to restart it. The optic rate code sets
' whether SONET or SDH labels are shown on the alarm and TBOS controls.
Imports System.IO
Imports VALREVEX.Helper
Imports VALREVEX.VALREVEX.Forms
Imports Alvatec.VistaLink
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions
Imports EVTARA.Utilities

Partial Public Class IPSU2
#Region "Variables"

    Private isEnabledTbosSetup As Boolean = False
    Private isEnabledTbosDisplay As Boolean = False
    ''' <summary>
    ''' Starts True and is cleared by Cancel. Undo and ConfigureDone refill the TBOS element list
    ''' only while this is set and the TBOS page (index 2) is selected.
    ''' </summary>
    Private isChangedTbosValue As Boolean = True
    ''' <summary>
    ''' Firmware subfolder name chosen from the unit's hardware version in the Unit setter.
    ''' GetFirmwarePath depends on it, so it must be set before GetLastestPackage runs.
    ''' </summary>
    Private m_IpsuType As String
    ''' <summary>
    ''' File name, without extension, of the last .bin package found for the current hardware. It is
    ''' used both for the upgrade button caption and for the text written into VistaNETVersion.
    ''' </summary>
    Private m_IpsuPackage As String

    Public Event CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

#End Region
#Region "Constructors"

    Public Sub New()

        InitializeComponent()

        ' One datapoint collection per tab page. Collection j is filled from tab page j below, and
        ' SelectedCollectionIndex is later set to the selected tab index, so tab order and
        ' collection order must stay aligned.
        SetCollectionsNumber(MainTabControl.TabPages.Count)
        ' The same optic-rate alert is placed in each of the first three collections, so a rate
        ' change reported through whichever collection is active ends in OnOpticRateChanged.
        AddDpControl(New valrevexAlert(1, "OpticRate", 0, AddressOf OnOpticRateChanged), 0)
        AddDpControl(New valrevexAlert(1, "OpticRate", 0, AddressOf OnOpticRateChanged), 1)
        AddDpControl(New valrevexAlert(1, "OpticRate", 0, AddressOf OnOpticRateChanged), 2)

        Dim j As Integer = 0
        For Each item As TabPage In MainTabControl.TabPages
            ' The TBOS page holds a nested tab control, so its datapoints sit two container levels
            ' down and are all registered under the TBOS page's own collection index.
            If item.Name = "TabTbos" Then
                For Each innerTabpage As TabPage In tabTbosIn.TabPages
                    For Each control As Control In innerTabpage.Controls
                        For Each innerControl As Control In control.Controls
                            AddDpControl(innerControl, j)
                        Next
                    Next
                Next
            Else
                ' Only controls inside a container on the page are registered; a datapoint placed
                ' directly on the page is not picked up.
                For Each control As Control In item.Controls
                    For Each innerControl As Control In control.Controls
                        AddDpControl(innerControl, j)
                    Next
                Next
            End If
            j += 1
        Next
        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged

        AddTbosRingHandlers()

        btnUpgrade.Text = "Upgrade"
    End Sub

#End Region

#Region "Validation"

    <CLSCompliant(False)> _
    Protected Overrides Property Unit() As IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal value As IUnit)
            ' The tab control is hidden while the unit loads. The Finally block runs even on Exit
            ' Property and shows the tab control again only when a unit was assigned.
            Try
                MainTabControl.Visible = False
                lblUnitName.Text = "Unit loading..."
                If value IsNot Nothing Then
                    ' Field availability is set from the new unit's group count before the base
                    ' property receives the unit.
                    CheckFieldsAvailability(value.Groups.Count)
                End If
                MyBase.Unit = value
                If value Is Nothing Then
                    Exit Property
                End If

                ' Local units get the TBOS page appended as the third page. For other units it is
                ' removed, and selection falls back to page 0 unless page 1 was selected, so a
                ' selection on the removed page never remains.
                If value.IsLocal Then
                    If MainTabControl.TabPages.Count < 3 Then
                        MainTabControl.TabPages.Add(TabTbos)
                    End If
                Else
                    If MainTabControl.TabPages.Count > 2 Then
                        Dim tabIndex As Integer = MainTabControl.SelectedIndex
                        MainTabControl.TabPages.Remove(TabTbos)
                        If tabIndex <> 1 Then
                            MainTabControl.SelectedIndex = 0
                        End If
                    End If
                End If

                ' Reads back through the getter, which now returns the unit just stored. For
                ' example, "Atmel" selects the Jungaboard folder and any other value selects
                ' Cerfboard.
                Dim ipsuVersion As String = Unit.HardwareVersion

                Select Case ipsuVersion
                    Case "Atmel"
                        m_IpsuType = "Jungaboard"
                    Case Else
                        m_IpsuType = "Cerfboard"
                End Select

                m_IpsuPackage = GetLastestPackage()

                If Not String.IsNullOrEmpty(m_IpsuPackage) Then
                    ' Only the text before the first dot is shown. For example, package "3.12"
                    ' gives the caption "Upgrade to 3".
                    Dim parts As String() = m_IpsuPackage.Split(New Char() {"."c})
                    btnUpgrade.Text = String.Format("Upgrade to {0}", parts(0))
                Else
                    btnUpgrade.Text = "Upgrade"
                    btnUpgrade.Enabled = False
                End If

            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                MainTabControl.Visible = value IsNot Nothing
            End Try
        End Set
    End Property

    Protected Overrides Sub Cancel()
        Try
            MyBase.Cancel()
            ' Clears the TBOS change flag after the base cancel; any exception from either step is
            ' swallowed.
            If isChangedTbosValue Then
                isChangedTbosValue = False
            End If
        Catch
        End Try

    End Sub

    Protected Overrides Sub Undo(ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try
            MyBase.Undo(IndicesArray, ValuesArray)
            If isChangedTbosValue AndAlso MainTabControl.SelectedIndex = 2 Then
                FillElementComboBox()
            End If

        Catch
        End Try

    End Sub

    <CLSCompliant(False)> _
    Protected Overrides Sub ConfigureDone(ByVal result As Global.VALREVEX.ConfigureResult)

        Try
            MyBase.ConfigureDone(result)
            ' The TBOS element list is refilled only when something was actually configured, the
            ' TBOS page is showing, and the change flag is still set.
            If isChangedTbosValue AndAlso MainTabControl.SelectedIndex = 2 AndAlso result <> Global.VALREVEX.ConfigureResult.Nothing Then
                FillElementComboBox()
            End If

            ' m_RestartRequired comes from ConfigureValidate of the same configure cycle. A reset
            ' is tried through the node matching the unit's first tree node ID; a missing node or
            ' a failed call both lead to the manual-restart message.
            If result <> Global.VALREVEX.ConfigureResult.Nothing And m_RestartRequired Then
                Dim restarted As Boolean = False

                Try
                    Dim ipsu As INode = ServerExtensions.NodeByID(H7System, Unit.FirstTreeNodeID)
                    If ipsu IsNot Nothing Then
                        ipsu.ResetServUnit(H7System.SessionID)
                        restarted = True
                    End If
                Catch
                End Try

                If Not restarted Then
                    MessageBox.Show("You must restart the IP Service Unit for changes to take effect.", "IPSU Restart Required", MessageBoxButtons.OK)
                End If

            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ConfigureDone")
        End Try
    End Sub

    ''' <summary>
    ''' Written by ConfigureValidate and read by ConfigureDone, so validation must run before
    ''' completion for the value to describe the current configure.
    ''' </summary>
    Private m_RestartRequired As Boolean = False
    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        With Me
            ' Edits to DHCP, name, address, mask, gateway, DNS, NTP or company name count as
            ' needing a restart.
            m_RestartRequired = .DHCPEnabled.IsEdited OrElse _
                .IPSUDNSName.IsEdited OrElse _
                .LocalIPtoset.IsEdited OrElse _
                .SubnetMask.IsEdited OrElse _
                .GatewayIP.IsEdited OrElse _
                .DNSIP.IsEdited OrElse _
                .NTPServer.IsEdited OrElse _
                .txtCompanyName.IsEdited

            ' Version and UTC date/time edits also trigger the reset warning but do not set the
            ' restart flag. Any answer other than Yes cancels the configure.
            If m_RestartRequired OrElse _
                .VistaNETVersion.IsEdited OrElse _
                .UTCDate.IsEdited OrElse _
                .UTCTime2.IsEdited Then

                If MessageBox.Show("Changes to some of these fields will cause the IPSU to be reset." & vbCrLf & vbCrLf & _
                                   "Do you wish to continue?", "Unit Reset Required", MessageBoxButtons.YesNo) <> Windows.Forms.DialogResult.Yes Then
                    Cancel = True
                End If
            End If

        End With
    End Sub

    Protected Overrides Sub Configure(ByVal BothSides As Boolean, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try
            ' The firmware upgrade and the clock set run before the base configure. Each calls
            ' Cancel on its own controls before the base call runs.
            If VistaNETVersion.IsEdited Then
                ConfigureVersion()
            End If

            If UTCDate.IsEdited Or UTCTime2.IsEdited Then
                ConfigureDateTime()
            End If

            MyBase.Configure(BothSides, IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Configure")
        End Try

    End Sub
#End Region
#Region "Private Methods"

    Private Sub CheckFieldsAvailability(ByVal groupsCount As Integer)
        Try
            ' isEnable is True for fewer than three groups, and True disables the fields. For
            ' example, 2 groups disables the date/time, NTP, version and company fields and both
            ' group boxes, while 3 groups enables them.
            Dim isEnable As Boolean = (groupsCount < 3)

            Me.IpsuDate.valrevexDisableText = isEnable
            Me.IpsuTime.valrevexDisableText = isEnable
            Me.NTPServer.valrevexDisableText = isEnable
            lblIpsuDate.Enabled = Not isEnable
            lblIpsuTime.Enabled = Not isEnable
            lblNTPServer.Enabled = Not isEnable

            Me.UTCDate.valrevexDisableText = isEnable
            Me.UTCTime2.valrevexDisableText = isEnable
            Me.VistaNETVersion.valrevexDisableText = isEnable
            Me.txtCompanyName.valrevexDisableText = isEnable

            grbDateTime.Enabled = Not isEnable
            grbSoftware.Enabled = Not isEnable

        Catch ex As Exception
            TransferError(ex, Me.Name & ".CheckFirmwareVersion")
        End Try
    End Sub

    Private Sub ConfigureVersion()
        Dim cr As Cursor = Me.Cursor
        Try
            Dim unit As IUnit = Me.Unit
            If unit IsNot Nothing Then
                Me.Cursor = Cursors.WaitCursor

                Dim firmwarePath As String = GetFirmwarePath()
                ' Trim removes '*' from both ends, undoing the marker added by btnUpgrade_Click.
                ' For example, "3.12*" becomes <exe folder>\Firmware\Cerfboard\3.12.bin.
                Dim versionToConfigure As String = Me.VistaNETVersion.Text.Trim("*"c)
                Dim fileName As String = Path.Combine(firmwarePath, versionToConfigure & ".bin")
                unit.UpgradeFirmware(fileName)
                DirectCast(Me.VistaNETVersion, DatapointCustomControl).Cancel()

            End If
        Catch ex As Exception
            TransferError(ex, "IPSU Firmware Upgrade")
        Finally
            ' The cursor is restored even when the upgrade throws.
            Me.Cursor = cr
        End Try
    End Sub

    Private Sub ConfigureDateTime()

        Dim cr As Cursor = Me.Cursor
        Try
            Dim unit As IUnit = Me.Unit
            If unit IsNot Nothing Then
                Me.Cursor = Cursors.WaitCursor

                ' Sends the UTC instant captured by btnCopyDateTime_Click, not the text typed in
                ' the date and time fields.
                unit.SetTime(dateTimeFromPc)
            End If
        Catch ex As Exception
            TransferError(ex, "IPSU Firmware Upgrade")
        End Try

        ' The date and time edits are cancelled whether or not SetTime succeeded, because the
        ' exception above is already handled.
        If UTCDate.IsEdited Then
            DirectCast(Me.UTCDate, DatapointCustomControl).Cancel()
        End If

        If UTCTime2.IsEdited Then
            DirectCast(Me.UTCTime2, DatapointCustomControl).Cancel()
        End If
        Me.Cursor = cr
    End Sub

    Private Function GetExecutionPath() As String

        ' The assembly CodeBase is a URI, so LocalPath turns it back into a file system path
        ' before its directory is taken.
        Dim exePath As New Uri(System.Reflection.Assembly.GetExecutingAssembly().GetName().CodeBase)
        Return Path.GetDirectoryName(exePath.LocalPath)
    End Function
    Private Function GetFirmwarePath() As String
        ' Combines to <executable folder>\Firmware\<m_IpsuType>.
        Return Path.Combine(Path.Combine(GetExecutionPath(), "Firmware"), m_IpsuType)
    End Function

    Private Function GetLastestPackage() As String
        Try
            Dim path As String = GetFirmwarePath()
            If Directory.Exists(path) Then
                Dim files As String() = Directory.GetFiles(path, "*.bin")
                ' Keeps only the base names of the .bin files in the hardware's firmware folder.
                Dim packages As IEnumerable(Of String) = From s As String In files Select IO.Path.GetFileNameWithoutExtension(s)

                ' Names are ordered as text, not as version numbers. For example, between "2.5"
                ' and "10.1" the last one is "2.5". An empty folder yields Nothing, which the Unit
                ' setter treats like an empty string.
                Return packages.OrderBy(Function(s As String) s).LastOrDefault()
            Else
                Return ""
            End If
        Catch ex As Exception
            ' Any file system error means no package is offered.
            Return ""
        End Try
    End Function

    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As Object, _
                            ByVal e As System.EventArgs)
        Try
            Dim TabIndex As Integer = MainTabControl.SelectedIndex
            Dim tabPage As TabPage = MainTabControl.TabPages(TabIndex)
            ' The page is hidden while the active collection is switched and the TBOS controls are
            ' enabled. Errors are swallowed, and the Finally block always restores the default
            ' cursor.
            tabPage.Visible = False
            Me.Cursor = Cursors.WaitCursor
            ' The tab index selects the matching collection built in the constructor.
            SelectedCollectionIndex = TabIndex

            If TabIndex = 2 Then
                EnableTbosSetupTabControls()
                EnableTbosDisplayTabControls()
            End If

            Me.Cursor = Cursors.Default
            tabPage.Visible = True

        Catch
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub LocalStatusChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SUAlarm.BackColorChanged
        Try
            ' The acknowledge button appears only while the alarm indicator is yellow.
            AckButton.Visible = SUAlarm.BackColor.Equals(Color.Yellow)
        Catch
        End Try
    End Sub
    Private Sub OpticRate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpticRate.TextChanged
        If Unit Is Nothing Then
            Exit Sub
        End If

        Try
            ' Empty text maps to code 0, which takes the Case Else branch in
            ' UpdateFibreDependentFields.
            If OpticRate.Text = "" Then
                UpdateFibreDependentFields(0)
            Else
                UpdateFibreDependentFields(OpticRate.ValueTag(OpticRate.Text))
            End If
        Catch
        End Try
    End Sub

    Private Sub OnOpticRateChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        If Unit Is Nothing Then
            Exit Sub
        End If
        Try
            ' ValueTag turns the alert's reported value into the numeric rate code used below.
            UpdateFibreDependentFields(sender.ValueTag(Value))
        Catch ex As Exception
            TransferError(ex, "OnOpticRateChanged")
        End Try
    End Sub

    Private Sub UpdateFibreDependentFields(ByVal opticRate As Integer)

        Try
            ' Codes 1, 2, 3 and 7 mean OC rate with SONET labels; 4, 5 and 6 mean STM with SDH
            ' labels. Code 8 keeps OC but takes its labels from Unit.Sdh, and any other code,
            ' including 0, sets no rate and also follows Unit.Sdh.
            Select Case opticRate
                Case 1, 2, 3, 7
                    OverheadAlloc.OpticRate = valrevexOverheadAlloc.OpticRates.OC
                    ShowSonet()
                Case 4, 5, 6
                    OverheadAlloc.OpticRate = valrevexOverheadAlloc.OpticRates.STM
                    ShowSdh()
                Case 8
                    OverheadAlloc.OpticRate = valrevexOverheadAlloc.OpticRates.OC
                    If Unit IsNot Nothing AndAlso Unit.Sdh Then
                        ShowSdh()
                    Else
                        ShowSonet()
                    End If
                Case Else
                    OverheadAlloc.OpticRate = valrevexOverheadAlloc.OpticRates.None
                    If Unit IsNot Nothing AndAlso Unit.Sdh Then
                        ShowSdh()
                    Else
                        ShowSonet()
                    End If
            End Select

        Catch ex As Exception
            TransferError(ex, "UpdateFibreDependentFields")
        End Try

    End Sub

    Private Sub ShowSonet()
        Try
            ' ShowSonet and ShowSdh write the same set of controls, so each call fully overwrites
            ' the other's labels.
            Me.lblJmuxAlarmStatus.Text = "JMUX"
            Me.lblJIFAlarmStatus.Text = "JIF/SPE/CBW"

            JmuxLeft.Text = "JMUX Left"
            JmuxRight.Text = "JMUX Right"

            JmuxLeftTbos.valrevexAlarmText = "JMUX" & vbLf & "Left"
            JmuxRightTbos.valrevexAlarmText = "JMUX" & vbLf & "Right"
            SpeLeftTbos.valrevexAlarmText = "SPE" & vbLf & "Left"
            SpeRightTbos.valrevexAlarmText = "SPE" & vbLf & "Right"

            JmuxLeftTbos.Text = "JMUX" & vbLf & "Left"
            JmuxRightTbos.Text = "JMUX" & vbLf & "Right"
            SpeLeftTbos.Text = "SPE" & vbLf & "Left"
            SpeRightTbos.Text = "SPE" & vbLf & "Right"

        Catch
        End Try

    End Sub

    Private Sub ShowSdh()
        Try
            Me.lblJmuxAlarmStatus.Text = "Aggregate"
            Me.lblJIFAlarmStatus.Text = "TU/TUG/CBW"

            JmuxLeft.Text = "Agg Left"
            JmuxRight.Text = "Agg Right"

            JmuxLeftTbos.valrevexAlarmText = "Agg" & vbLf & "Left"
            JmuxRightTbos.valrevexAlarmText = "Agg" & vbLf & "Right"
            SpeLeftTbos.valrevexAlarmText = "TUG-3" & vbLf & "Left"
            SpeRightTbos.valrevexAlarmText = "TUG-3" & vbLf & "Right"

            JmuxLeftTbos.Text = "Agg" & vbLf & "Left"
            JmuxRightTbos.Text = "Agg" & vbLf & "Right"
            SpeLeftTbos.Text = "TUG-3" & vbLf & "Left"
            SpeRightTbos.Text = "TUG-3" & vbLf & "Right"

        Catch
        End Try
    End Sub

    Private Sub IPAddressCheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DHCPEnabled.CheckedChanged
        Try
            ' A checked DHCP box disables the static address, mask, DNS and gateway fields;
            ' unchecking re-enables them.
            Me.LocalIPtoset.valrevexDisableText = Me.DHCPEnabled.Checked
            Me.SubnetMask.valrevexDisableText = DHCPEnabled.Checked
            Me.DNSIP.valrevexDisableText = Me.DHCPEnabled.Checked
            Me.GatewayIP.valrevexDisableText = Me.DHCPEnabled.Checked

        Catch

        End Try

    End Sub

    Private Sub btnUpgrade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpgrade.Click
        Try

            ' The trailing '*' is added here and trimmed again by ConfigureVersion, which runs
            ' when Configure finds VistaNETVersion edited.
            Me.VistaNETVersion.Text = m_IpsuPackage & "*"

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' UTC instant captured when the copy button is pressed; ConfigureDateTime sends this value.
    ''' </summary>
    Private dateTimeFromPc As DateTime

    Private Sub btnCopyDateTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyDateTime.Click
        Dim cr As Cursor = Me.Cursor
        Try
            ' The stored value is UTC, while the displayed date and time use local time. The two
            ' therefore differ by the PC's UTC offset, and editing the text does not change what
            ' is sent.
            dateTimeFromPc = DateTime.UtcNow
            Dim now As DateTime = DateTime.Now
            UTCDate.Text = now.ToString("MMMM dd, yyyy")
            UTCTime2.Text = String.Format("{0:HH:mm:ss}", now)

        Catch ex As Exception
            TransferError(ex, "IPSU Set Date/Time")
        End Try
        Me.Cursor = cr

    End Sub

#End Region

End Class
