' Runs a unit screen whose controls are enabled or disabled by the unit's option and by the port
' count shown in Ports. The constructor registers the controls, and assigning Unit calls
' RefreshControls, which sets the loopback and PRBS sections and then reruns the analyzer handler.
' The Ports and AnalyzerMode text handlers then narrow which per-port and PRBS fields accept text.
' The two drop-down handlers rebuild their lists just before opening, filtered by the Ports value
' tag. ConfigureValidate asks for confirmation before rack, shelf or slot edits are applied.
Imports VALREVEX.Service.Extensions

Public Class LS
    Inherits UnitBaseControl

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        ' The nested loops reach only the children of each top-level container, so top-level
        ' controls and controls nested more deeply are not registered.
        Dim ctl As Control
        Dim ctlGrp As Control
        For Each ctlGrp In Me.Controls
            For Each ctl In ctlGrp.Controls
                Me.AddDpControl(ctl, 0)
            Next
        Next

    End Sub

    ' The unit options the Unit setter tells apart, in the order its comment names them
    ' ({All, MonitOnly, ConfigOnly}).
    Private Enum CtlUnitOption
        All
        MonitoringOnly
        ConfigOnly
    End Enum

#Region "UnitBaseControl Overrides"
    <CLSCompliant(False)> _
    Protected Overrides Property Unit() As Service.Data.IUnit
        Get
            Return MyBase.Unit()
        End Get
        Set(ByVal Value As Service.Data.IUnit)
            Try
                ' The label is set before the base assignment and is not reset in this setter.
                Me.lblUnitName.Text = "Unit loading..."
                MyBase.Unit() = Value
                ' A Nothing unit is still stored in the base before returning, and the controls
                ' keep their current enabled state.
                If Value Is Nothing Then Return

                ' Determine physical location
                Dim boolLocal As Boolean = Service.Extensions.EntityExtensions.IsLocal(Value)

                'Choose Control characteristics based on UnitOption {All, MonitOnly, ConfigOnly}
                Select Case Me.UnitOption
                    Case CtlUnitOption.All
                        'Invoke Refresh Enabling both Loopback & PRBS functions
                        RefreshControls(True, True)
                    Case CtlUnitOption.MonitoringOnly
                        'Invoke Refresh Enabling Loopback functions only
                        RefreshControls(True, False)
                    ' ConfigOnly and any unlisted option fall here, turning off both loopback and
                    ' PRBS sections.
                    Case Else
                        RefreshControls(False, False)
                End Select
            Catch ex As Exception
                ' Failures are passed to TransferError with a short context label, so the setter
                ' never throws to its caller.
                TransferError(ex, "Unit set")
            End Try
        End Set
    End Property

#End Region

#Region "VALREVEX Control Handlers"

    ''' <summary>
    ''' Bound to Ports.TextChanged, so this runs on every text edit as well as on selection.
    ''' </summary>
    Private Sub Ports_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ports.TextChanged
        Try
            '++ control enabling for disable elements of lpbk parms
            Dim intPorts As Integer = 0
            If Not Ports Is Nothing Then
                With Ports
                    ' Empty text and "-" both leave intPorts at 0, which disables every port row
                    ' below.
                    If .Text <> "" AndAlso .Text <> "-" Then
                        Dim pmCode As Integer = 0
                        ' A failed tag lookup leaves pmCode at 0.
                        Try
                            pmCode = Ports.ValueTag(.Text)
                        Catch
                        End Try
                        '++ if in error check what have to be check.. now preset 0
                        If pmCode < 1 And pmCode > 3 Then
                            intPorts = 0
                        Else
                            ' The text is converted implicitly to an integer, and text that isn't
                            ' numeric throws into the outer Catch, which skips every enabling step
                            ' below.
                            intPorts = .Text
                        End If
                    End If
                End With
            End If

            ' Thresholds for each row: with "2", rows 1 and 2 accept text while rows 3 and 4 are
            ' disabled; with "4", all four rows accept text.
            lblPort1.Enabled = intPorts >= 1
            XmtStatus1.valrevexDisableText = intPorts < 1
            RcvStatus1.valrevexDisableText = intPorts < 1
            ' Port mode fields are only touched while enabled, so a port change cannot bring back
            ' the text of a mode that RefreshControls turned off.
            If PortMode1.Enabled Then PortMode1.valrevexDisableText = intPorts < 1

            lblPort2.Enabled = intPorts >= 2
            XmtStatus2.valrevexDisableText = intPorts < 2
            RcvStatus2.valrevexDisableText = intPorts < 2
            If PortMode2.Enabled Then PortMode2.valrevexDisableText = intPorts < 2

            lblPort3.Enabled = intPorts = 4
            XmtStatus3.valrevexDisableText = intPorts < 4
            RcvStatus3.valrevexDisableText = intPorts < 4
            If PortMode3.Enabled Then PortMode3.valrevexDisableText = intPorts < 4

            lblPort4.Enabled = intPorts >= 4
            XmtStatus4.valrevexDisableText = intPorts < 4
            RcvStatus4.valrevexDisableText = intPorts < 4
            If PortMode4.Enabled Then PortMode4.valrevexDisableText = intPorts < 4

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loopback controls are switched by enableLpbk and PRBS controls by enablePrbs, and errors are
    ''' swallowed so a partial refresh never throws.
    ''' </summary>
    Private Sub RefreshControls(ByVal enableLpbk As Boolean, ByVal enablePrbs As Boolean)
        ' DataPorts GroupBox
        Try

            '++ loopback section
            lblPortMode.Enabled = enableLpbk
            PortMode1.valrevexDisableText = Not enableLpbk
            PortMode1.Enabled = enableLpbk
            PortMode2.valrevexDisableText = Not enableLpbk
            PortMode2.Enabled = enableLpbk
            PortMode3.valrevexDisableText = Not enableLpbk
            PortMode3.Enabled = enableLpbk
            PortMode4.valrevexDisableText = Not enableLpbk
            PortMode4.Enabled = enableLpbk

            ' Disabling the group box also disables every control inside it.
            grbAddress.Enabled = enableLpbk

            '++ prbs section
            GenStatusEnabled.valrevexDisableText = Not enablePrbs
            lblGenStatusEnabled.Enabled = enablePrbs
            AnalyzerMode.valrevexDisableText = Not enablePrbs
            lblAnalyzerMode.Enabled = enablePrbs
            PrbsCount.valrevexDisableText = Not enablePrbs
            lblPrbsCount.Enabled = enablePrbs

            ' The handler runs last because it reads AnalyzerMode.valrevexDisableText set just
            ' above, and it overrides the PrbsCount state set on the line before it.
            AnalyzerMode_TextChanged(Nothing, Nothing)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' PrbsCount accepts text only when an analyzer value is present and enabled, and PrbsReset
    ''' additionally needs a value tag from 1 to 4. For example, tag 3 enables reset, while tags 0
    ''' or 12 disable it.
    ''' </summary>
    Private Sub AnalyzerMode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AnalyzerMode.TextChanged
        Try
            If Me.AnalyzerMode Is Nothing OrElse Me.AnalyzerMode.Text = "" OrElse Me.AnalyzerMode.valrevexDisableText Then
                Me.PrbsCount.valrevexDisableText = True
                Me.PrbsReset.valrevexDisableText = True
            Else
                Me.PrbsCount.valrevexDisableText = False
                Dim testCode As Integer = Me.AnalyzerMode.ValueTag(Me.AnalyzerMode.Text)
                Me.PrbsReset.valrevexDisableText = testCode < 1 Or testCode > 4
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The list is rebuilt each time it opens, so it follows the current Ports value.
    ''' </summary>
    Private Sub GenStatusEnabled_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles GenStatusEnabled.DropDown
        Try
            If Me.GenStatusEnabled.valrevexGrpIndex <= 0 Then Exit Sub
            If Me.GenStatusEnabled.valrevexDisableText Then Exit Sub
            If Me.Ports.Text = "" Then Exit Sub

            ' valrevexGrpIndex is 1-based and DatapointByName takes it minus one, so values of 0 or
            ' less exit earlier.
            Dim dp As Service.Data.IDatapoint = Me.Unit.DatapointByName(Me.GenStatusEnabled.valrevexGrpIndex - 1, Me.GenStatusEnabled.valrevexDpName)
            ' The items are cleared before the Nothing checks, so a missing datapoint or allowed
            ' list leaves an empty drop-down.
            Me.GenStatusEnabled.Items.Clear()
            If dp Is Nothing Then Exit Sub
            Dim arrAllowed As Array = dp.AllowedValues
            If arrAllowed Is Nothing Then Exit Sub

            ' Each allowed value is kept when its tag does not exceed this one. With a Ports tag
            ' of 2 and allowed tags 0, 1, 2 and 4, the last one is dropped.
            Dim maxPm As Integer = Me.Ports.ValueTag(Me.Ports.Text)
            Dim i As Integer
            For i = 0 To arrAllowed.Length - 1
                Dim item As Integer = dp.ValueTag(Convert.ToString(arrAllowed.GetValue(i)))
                '++ On setup
                If item <= maxPm Then Me.GenStatusEnabled.Items.Add(arrAllowed.GetValue(i))
            Next
        Catch ex As Exception
            TransferError(ex, Me.Name & ".GenStatusEnabled_DropDown")
        End Try
    End Sub

    Private Sub AnalyzerMode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles AnalyzerMode.DropDown
        Try
            If Me.AnalyzerMode.valrevexGrpIndex <= 0 Then Exit Sub
            If Me.AnalyzerMode.valrevexDisableText Then Exit Sub
            If Me.Ports.Text = "" Then Exit Sub

            Dim dp As Service.Data.IDatapoint = Me.Unit.DatapointByName(Me.AnalyzerMode.valrevexGrpIndex - 1, Me.AnalyzerMode.valrevexDpName)
            Me.AnalyzerMode.Items.Clear()
            If dp Is Nothing Then Exit Sub
            Dim arrAllowed As Array = dp.AllowedValues
            If arrAllowed Is Nothing Then Exit Sub

            Dim maxPm As Integer = Me.Ports.ValueTag(Me.Ports.Text)
            Dim i As Integer
            For i = 0 To arrAllowed.Length - 1
                Dim item As Integer = dp.ValueTag(Convert.ToString(arrAllowed.GetValue(i)))
                '++ On the VT100 control of PRBS analyzer by port is ignored and channel 1 applies to all
                If item Mod 10 <= maxPm Then Me.AnalyzerMode.Items.Add(arrAllowed.GetValue(i))
            Next
        Catch ex As Exception
            TransferError(ex, Me.Name & ".AnalyzerMode_DropDown")
        End Try
    End Sub

#End Region

#Region "Configuration"
    ''' <summary>
    ''' Cancel and UpdatePhysLocation are outputs read by the caller after validation.
    ''' </summary>
    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        'handle physical location changes
        Try
            ' And binds tighter than OrElse, so a Rack edit prompts only when the unit is not
            ' local, while Shelf or Slot edits always prompt.
            If Not Me.UnitIsLocal And Me.Rack.IsEdited OrElse _
               Me.Shelf.IsEdited OrElse _
               Me.Slot.IsEdited Then
                Dim msg As String = _
                    "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                msg += "This will cause the unit view to reload at the end of configuration " & _
                    "and Undo function will not be available for all previous " & _
                    "configurations for this unit in this session. "
                msg += "You will not be able to Undo last changes. " & _
                    "Proceed?"
                If MsgBox(msg, _
                    MsgBoxStyle.OkCancel + _
                    MsgBoxStyle.Question + _
                    MsgBoxStyle.Critical, _
                    "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    ' Choosing OK leaves Cancel as the caller passed it.
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If
        Catch ex As Exception
            ' If an exception occurs, both outputs are cleared, so configuration goes ahead
            ' without a location update.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub
#End Region

End Class
