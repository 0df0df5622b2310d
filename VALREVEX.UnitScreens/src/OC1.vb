' A unit screen that binds each tab page's enabled controls to a status collection numbered by
' that tab's position. It also switches between optics and STS group boxes according to the unit
' option, and colours the received optic level field from two alarm flags. The alert handlers set
' the flags but repaint only while tab 0 is selected. Reselecting tab 0 or a change in the level
' text repaints it again.
Imports valrevexObjects
Imports VALREVEX

Public Class OC1
    Inherits UnitBaseControl

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        m_OpticLevelAlarm = False
        m_OpticLevelFailAlarm = False
        'Set number off supported status collections
        SetCollectionsNumber(MainTabControl.TabPages.Count)
        ' Both alerts are registered in collection 0, the same index the loop below gives the
        ' first tab page.
        AddDpControl(New valrevexAlert(1, "OpticLevelAlarm", 0, New ValueAlert(AddressOf OnOpticLevelAlarmAlert)), 0)
        AddDpControl(New valrevexAlert(1, "OpticLevelFailAlarm", 0, New ValueAlert(AddressOf OnOpticLevelFailAlert)), 0)

        Dim i As Integer = 0
        Dim lCtrl As Control
        For Each tabItem As TabPage In MainTabControl.TabPages
            For Each tabC As Control In tabItem.Controls
                ' Only controls two levels below a tab page, inside something placed on it, are
                ' registered, and only if enabled. For example, those on the third tab page go
                ' into collection 2.
                For Each lCtrl In tabC.Controls
                    If (lCtrl.Enabled) Then AddDpControl(lCtrl, i)
                Next
            Next
            i += 1
        Next
        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
    End Sub

    <CLSCompliant(False)> _
    Protected Overrides Property Unit() As Global.VALREVEX.Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal Value As Global.VALREVEX.Service.Data.IUnit)
            Try
                ' The tabs stay hidden and both alarm flags are cleared while the new unit loads,
                ' so colours from the previous unit are not reused.
                Me.lblUnitName.Text = "Unit loading..."
                Me.MainTabControl.Visible = False
                m_OpticLevelAlarm = False
                m_OpticLevelFailAlarm = False


                'Set BaseClass Unit
                MyBase.Unit = Value
                ' Leaving here still runs Finally, which keeps the tabs hidden when no unit is
                ' set.
                If (Value Is Nothing) Then Exit Property

                ' Options 3 and 4 show the optics groups, and 5 shows the STS groups. Any other
                ' option leaves visibility as it already was.
                Select Case Me.UnitOption
                    Case 3, 4
                        grbSTS.Visible = False
                        grbOptics.Visible = True

                        grbUnitMonitorOptics.Visible = True
                        grbUnitMonitorSTS.Visible = False

                        Me.lblSyncStatusByte.Enabled = False
                        Me.SyncStatusByte.valrevexDisableText = True

                    Case 5
                        grbSTS.Visible = True
                        grbOptics.Visible = False

                        grbUnitMonitorOptics.Visible = False
                        grbUnitMonitorSTS.Visible = True

                        Me.lblSyncStatusByte.Enabled = True
                        Me.SyncStatusByte.valrevexDisableText = False
                End Select

                ' Side 1 shows only the right loopback control, and every other side value shows
                ' only the left one.
                Dim intSide As Integer = Value.Side
                Me.LoopbackRight.Enabled = (intSide = 1)
                Me.LoopbackRight.Visible = (intSide = 1)
                Me.LoopbackLeft.Enabled = Not (intSide = 1)
                Me.LoopbackLeft.Visible = Not (intSide = 1)

            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                ' The tabs reappear for any non-null unit, even after an error was reported.
                Me.MainTabControl.Visible = Not (Value Is Nothing)
            End Try
         End Set
    End Property

    Protected Overrides ReadOnly Property CanConfigureBothSides() As Boolean
        Get

            If (Unit Is Nothing) Then Return False
            If (Unit.IsLocal) Then Return False
            If (UnitCompanion Is Nothing) Then Return False
            If (UnitCompanion.ID = 0) Then Return False
            ' Differing options are refused only when the companion's option is above 99. For
            ' example, 3 with 5 passes, but 3 with 100 fails.
            If (Unit.Option <> UnitCompanion.Option AndAlso UnitCompanion.Option > 99) Then Return False
            If (Unit.Version <> UnitCompanion.Version) Then Return False
            Return True

        End Get
    End Property

    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If (Unit Is Nothing) Then Exit Sub

            Dim intSelected As Integer = Me.MainTabControl.SelectedIndex
            Dim selectedTab As TabPage

            ' The selected tab is hidden while SelectedCollectionIndex switches, then shown again.
            Me.Cursor = Cursors.WaitCursor
            selectedTab = MainTabControl.TabPages.Item(intSelected)
            selectedTab.Visible = False

            SelectedCollectionIndex = intSelected
            ' Tab 0 is repainted here because alert changes made while another tab was selected
            ' did not recolour the field.
            If (intSelected = 0) Then UpdateOpticLevelReceivedBackColor()

            selectedTab.Visible = True
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            TransferError(ex, "MainTab Changed")
        End Try
    End Sub

    Dim m_OpticLevelAlarm As Boolean = False
    Public Sub OnOpticLevelAlarmAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim bolValue As Boolean = CBool(Value)
            ' Only a change in the flag causes a repaint, so repeated identical alert values do
            ' nothing.
            If (m_OpticLevelAlarm <> bolValue) Then
                m_OpticLevelAlarm = bolValue
                If (MainTabControl.SelectedIndex = 0) Then UpdateOpticLevelReceivedBackColor()
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnSlotAssignedAlert")
        End Try
    End Sub

    Dim m_OpticLevelFailAlarm As Boolean = False
    Public Sub OnOpticLevelFailAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim bolValue As Boolean = CBool(Value)
            If (m_OpticLevelFailAlarm <> bolValue) Then
                m_OpticLevelFailAlarm = bolValue
                If (MainTabControl.SelectedIndex = 0) Then UpdateOpticLevelReceivedBackColor()
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnSlotAssignedAlert")
        End Try
    End Sub

    Private Sub UpdateOpticLevelReceivedBackColor()
        Try
            ' The fail alarm takes precedence and gives red on yellow. Otherwise the level alarm
            ' gives orange, and with neither set the default colours are used. Any exception also
            ' restores the defaults.
            If (m_OpticLevelFailAlarm) Then
                OpticRcvLevel.BackColor = Color.Red
                OpticRcvLevel.ForeColor = Color.Yellow
            Else
                Me.OpticRcvLevel.ForeColor = Color.Black
                If (m_OpticLevelAlarm) Then
                    OpticRcvLevel.BackColor = Color.Orange
                Else
                    OpticRcvLevel.BackColor = SystemColors.Control
                End If
            End If
        Catch
            OpticRcvLevel.BackColor = SystemColors.Control
            Me.OpticRcvLevel.ForeColor = Color.Black
        End Try
    End Sub

    Private Sub OpticRcvLevel_TextChanged(sender As Object, e As System.EventArgs) Handles OpticRcvLevel.TextChanged
        UpdateOpticLevelReceivedBackColor()
    End Sub

    Private Sub SectionStatus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SectionStatus.TextChanged
        Try
            If (Me.SectionStatus.Text = "") Then Exit Sub
            ' ValueTag turns the displayed text into a status code. Code 3 disables the B1 fields,
            ' and errors are ignored.
            Dim s As Short = Me.SectionStatus.ValueTag(Me.SectionStatus.Text)
            Me.B1Ber.valrevexDisableText = (s = 3)
            Me.B1Count.valrevexDisableText = (s = 3)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Also runs when B3Ber changes. The far-end B1 fields are disabled for STS status 6 or when
    ''' B3Ber text begins with "&gt;".
    ''' </summary>
    Private Sub StsStatus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles STSStatus.TextChanged, B3Ber.TextChanged
        Try
            If (Me.STSStatus.Text = "") Then Exit Sub
            Dim s As Short = Me.STSStatus.ValueTag(Me.STSStatus.Text)
            Me.B1BerFe.valrevexDisableText = ((s = 6) Or Me.B3Ber.Text.StartsWith(">"))
            Me.B1CountFe.valrevexDisableText = ((s = 6) Or Me.B3Ber.Text.StartsWith(">"))
        Catch
        End Try
    End Sub

End Class
