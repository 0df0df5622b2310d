' A unit configuration screen whose controls follow the connected unit's version and the
' operator's edits to rate, addressing and channel-mismatch settings. Assigning a unit caches its
' version, lays out the circuit-address controls for that version, hands the unit to the base
' class, then replays the Addressable handler so dependent controls match the loaded check state.
' Rate changes grey out channel boxes above the selected count and keep the mismatch checkbox
' checked while more than one channel is chosen. m_UnitVersion is the state every
' version-dependent routine reads.
Imports VALREVEX.Service.Extensions

Public Class NX64F
    Inherits UnitBaseControl
    ''' <summary>
    ''' Holds 0 until a unit is assigned and -1 when reading the version threw. Thresholds used
    ''' below: below 2, exactly 2 and above 2 select the address layout; 3 or more lets the
    ''' Addressable handler act; 4 or more shows the mismatch checkbox.
    ''' </summary>
    Private m_UnitVersion As Integer = 0
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        For Each c As Windows.Forms.Control In Me.Controls
            ' Only controls nested one level inside each top-level container are registered;
            ' controls placed directly on the form are not passed to AddDpControl.
            For Each cc As Windows.Forms.Control In c.Controls
                AddDpControl(cc, 0)
            Next
        Next

    End Sub
    <CLSCompliant(False)> _
    Protected Overrides Property Unit() As Service.Data.IUnit
        Get
            Return MyBase.Unit()
        End Get
        Set(ByVal value As Service.Data.IUnit)
            Try
                If value IsNot Nothing Then
                    Try
                        m_UnitVersion = value.Version
                    Catch
                        ' A -1 version makes UpdateCctAddrControls return at once, so the address
                        ' controls keep whatever state they already had.
                        m_UnitVersion = -1
                    End Try
                    ' The address layout is set before the base setter runs, while the Addressable
                    ' handler is called only after it, because that handler exits while Unit is
                    ' Nothing.
                    UpdateCctAddrControls()
                End If
                MyBase.Unit = value
                If value Is Nothing Then Exit Property
                Addressable_CheckedChanged(Nothing, Nothing)
            Catch ex As Exception
                TransferError(ex, "Unit set")
            End Try
        End Set
    End Property
    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            ' And binds tighter than OrElse, so this reads (UnitIsLocal = False And Rack.IsEdited)
            ' OrElse Shelf.IsEdited OrElse Slot.IsEdited; a Shelf or Slot edit prompts even on a
            ' local unit.
            If UnitIsLocal = False And Rack.IsEdited OrElse Shelf.IsEdited OrElse Slot.IsEdited Then
                Dim Message As String = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                Message &= "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                Message &= "You will not be able to Undo last changes. Proceed?"
                ' OK asks the caller to update the physical location; any other answer cancels the
                ' configure.
                If MsgBox(Message, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical Or MsgBoxStyle.Question, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If
        Catch ex As Exception
            ' If anything above throws, configuration proceeds with no physical-location update.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

    Private Sub AnalyzerMode_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles AnalyzerMode.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            ' PrbsReset is enabled only when the selected analyzer mode maps to tag 2.
            PrbsReset.Enabled = AnalyzerMode.ValueTag(AnalyzerMode.Text) = 2
        Catch
        End Try
    End Sub

    Private Sub Rate_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Rate.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            If Rate.Text = "" Then Exit Sub
            Dim Value As Integer = 0
            Try
                ' The " kb/s" suffix is stripped before the tag lookup; a failed lookup leaves
                ' Value at 0, which skips the channel updates and sends EnableChannelMismatch2 to
                ' the back.
                Value = Rate.ValueTag(Rate.Text.Replace(" kb/s", ""))
            Catch
            End Try
            If Value > 0 Then
                ' The tag is treated as a channel count: for tag 4, Channel2 to Channel4 stay
                ' active and Channel5 to Channel12 get disabled text.
                Channel2.valrevexDisableText = Value < 2
                Channel3.valrevexDisableText = Value < 3
                Channel4.valrevexDisableText = Value < 4
                Channel5.valrevexDisableText = Value < 5
                Channel6.valrevexDisableText = Value < 6
                Channel7.valrevexDisableText = Value < 7
                Channel8.valrevexDisableText = Value < 8
                Channel9.valrevexDisableText = Value < 9
                Channel10.valrevexDisableText = Value < 10
                Channel11.valrevexDisableText = Value < 11
                Channel12.valrevexDisableText = Value < 12
            End If
            If Value > 1 Then
                EnableChannelMismatch2.BringToFront()
            Else
                EnableChannelMismatch2.SendToBack()
            End If
        Catch
        End Try
    End Sub
    Private Sub Rate_OnCbValueChanged(ByVal cb As valrevexComboBox) Handles Rate.OnCbValueChanged
        Try
            If Unit Is Nothing Then Exit Sub
            If Rate.Text = "" Then Exit Sub
            Dim value As Integer = 0
            Try
                value = Rate.ValueTag(Rate.Text.Replace(" kb/s", ""))
            Catch
            End Try
            ' With 0 or 1 channel, a mismatch edit made while the rate is untouched is reverted;
            ' with more channels, editing the rate forces mismatch on.
            Select Case value
                Case 0, 1
                    If Not Rate.IsEdited AndAlso EnableChannelMismatch.IsEdited Then CType(EnableChannelMismatch, DatapointCustomControl).Cancel()
                Case Else
                    If Rate.IsEdited Then EnableChannelMismatch.Checked = True
            End Select
        Catch
        End Try
    End Sub

    Private Sub EnableChannelMismatch_OnCbValueChanged(ByVal cb As valrevexCheckBox) Handles EnableChannelMismatch.OnCbValueChanged
        Try
            If Unit Is Nothing Then Exit Sub
            If Rate.Text = "" Then Exit Sub
            ' Acts only while the rate is being edited, so a multi-channel rate choice cannot be
            ' paired with an unchecked mismatch box.
            If Rate.IsEdited = False Then Exit Sub
            Dim value As Integer = 0
            Try
                value = Rate.ValueTag(Rate.Text.Replace(" kb/s", ""))
            Catch
            End Try
            Select Case value
                Case 0, 1
                Case Else
                    If EnableChannelMismatch.Checked = False Then EnableChannelMismatch.Checked = True
            End Select
        Catch
        End Try
    End Sub

    Private Sub UpdateCctAddrControls()
        Try
            If m_UnitVersion < 0 Then Exit Sub
            Select Case m_UnitVersion
                Case Is < 2
                    Addressable.Enabled = False
                    lblFarAddress.Enabled = False
                    FarAddress.valrevexDisableText = True
                    FarAddress.Enabled = False
                    lblRcvdAddress.Enabled = False
                    RcvdAddress.valrevexDisableText = True
                    RcvdAddress.Enabled = False
                    lblCircuitAddress.Enabled = True
                    CircuitAddress.valrevexDisableText = False
                    CircuitAddress.Enabled = True
                Case 2
                    Addressable.Enabled = True
                    ' Version 2 binds the checkbox to the "AddressableOld" datapoint and later
                    ' versions to "Addressable".
                    Addressable.valrevexDpName = "AddressableOld"
                    lblFarAddress.Enabled = True
                    FarAddress.valrevexDisableText = False
                    FarAddress.Enabled = True
                    lblRcvdAddress.Enabled = True
                    RcvdAddress.valrevexDisableText = False
                    RcvdAddress.Enabled = True
                    lblCircuitAddress.Enabled = True
                    CircuitAddress.valrevexDisableText = False
                    CircuitAddress.Enabled = True
                Case Is > 2
                    Addressable.Enabled = True
                    Addressable.valrevexDpName = "Addressable"
                    lblFarAddress.Enabled = True
                    FarAddress.valrevexDisableText = False
                    FarAddress.Enabled = True
                    lblRcvdAddress.Enabled = True
                    RcvdAddress.valrevexDisableText = False
                    RcvdAddress.Enabled = True
                    lblCircuitAddress.Enabled = True
                    CircuitAddress.valrevexDisableText = False
                    CircuitAddress.Enabled = True
            End Select
            ' Every version path ends by refreshing the mismatch checkbox, which depends on both
            ' version and Addressable.Checked.
            UpdateenableChannelMismatch()
        Catch
            'No Logging Required
        End Try
    End Sub

    Private Sub UpdateenableChannelMismatch()
        If m_UnitVersion >= 4 Then
            EnableChannelMismatch.Enabled = True
            EnableChannelMismatch.valrevexDisableText = False
            ' On version 4 and later the mismatch checkboxes are shown only while the unit is
            ' addressable.
            EnableChannelMismatch.Visible = Addressable.Checked
            EnableChannelMismatch2.Visible = EnableChannelMismatch.Visible
        Else
            EnableChannelMismatch.Enabled = False
            EnableChannelMismatch.valrevexDisableText = True
            EnableChannelMismatch.Visible = False
            EnableChannelMismatch2.Visible = False
        End If
    End Sub

    Private Sub RcvdAddress_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RcvdAddress.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            If RcvdAddress.Enabled Then
                ' Disabled, empty or "-" text always shows the text box rather than the AIS
                ' indicator.
                If RcvdAddress.valrevexDisableText OrElse RcvdAddress.Text = "" OrElse RcvdAddress.Text = "-" Then
                    RcvdAddress.Visible = True
                    AIS.Visible = False
                    Exit Sub
                ElseIf CInt(RcvdAddress.Text) = 4096 Then
                    RcvdAddress.Visible = False
                    AIS.Visible = True
                Else
                    RcvdAddress.Visible = True
                    AIS.Visible = False
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".RcvdAddress_ValueChanged")
        End Try
    End Sub

    Private Sub Addressable_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Addressable.CheckedChanged
        Try
            If Unit Is Nothing Then Exit Sub
            ' Versions below 3, including the -1 unreadable case, keep the fixed layout from
            ' UpdateCctAddrControls.
            If m_UnitVersion < 3 Then Exit Sub
            If Addressable.valrevexDisableText Then Exit Sub
            ' Unchecking Addressable greys out the circuit, far and received address fields and
            ' the AIS indicator together.
            lblCircuitAddress.Enabled = Addressable.Checked
            lblFarAddress.Enabled = Addressable.Checked
            lblRcvdAddress.Enabled = Addressable.Checked
            CircuitAddress.valrevexDisableText = Not Addressable.Checked
            FarAddress.valrevexDisableText = Not Addressable.Checked
            RcvdAddress.valrevexDisableText = Not Addressable.Checked
            AIS.valrevexDisableText = Not Addressable.Checked
            UpdateenableChannelMismatch()
        Catch
        End Try
    End Sub
End Class
