' Registers the form's nested controls with the base class and adjusts which address,
' control-line, PRBS and channel-mismatch controls are enabled, shown or listed, according to the
' unit's version and the current selections. Assigning a unit reads its version into
' m_UnitVersion, lets UpdateCctAddrControls set the version-dependent controls, stores the unit in
' the base class, then replays Addressable_CheckedChanged so the address fields match the
' checkbox. Each event handler does nothing while no unit is assigned. ConfigureValidate asks the
' user to confirm before rack, shelf or slot changes are applied.
Option Explicit On
Option Strict On

Imports VALREVEX.Service.Extensions

Public Class NX64
    Inherits UnitBaseControl

    Public Sub New()

        m_UnitVersion = 0

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim c As Control
        Dim cc As Control
        ' This loop passes only the controls one level inside the form's direct children to
        ' AddDpControl, all with 0 as the second argument.
        For Each c In Me.Controls
            For Each cc In c.Controls
                AddDpControl(cc, 0)
            Next
        Next

    End Sub
    <System.CLSCompliant(False)> _
    Protected Overrides Property Unit() As Global.VALREVEX.Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal value As Global.VALREVEX.Service.Data.IUnit)
            Try
                If Not value Is Nothing Then
                    Try
                        ' A version that cannot be read becomes -1. UpdateCctAddrControls then
                        ' leaves the controls unchanged, and Addressable_CheckedChanged treats the
                        ' unit as below version 7.
                        m_UnitVersion = Global.VALREVEX.Service.Extensions.EntityExtensions.Version(value)
                    Catch
                        m_UnitVersion = -1
                    End Try
                    ' Runs before the base property holds the new unit, so it relies only on
                    ' m_UnitVersion. When value is Nothing, the previous unit's version is kept.
                    UpdateCctAddrControls()
                End If
                MyBase.Unit = value
                If value Is Nothing Then Exit Property
                ' Replayed only after the base holds the unit, because the handler exits while
                ' Unit is Nothing. It reapplies the checkbox-driven address state over what
                ' UpdateCctAddrControls set, so for versions below 7 every address field ends
                ' disabled.
                Addressable_CheckedChanged(Nothing, Nothing)
            Catch ex As Exception
                TransferError(ex, "Unit set")
            End Try
        End Set
    End Property

    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            ' A rack edit prompts only for a non-local unit, while a shelf or slot edit prompts
            ' whatever UnitIsLocal is.
            If (UnitIsLocal = False And Rack.IsEdited) OrElse Shelf.IsEdited OrElse Slot.IsEdited Then
                Dim msg As String
                msg = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                msg += "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                msg += "You will not be able to Undo last changes. Proceed?"
                ' On OK, Cancel is left as passed in. When no location field is edited, neither
                ' output is touched.
                If MsgBox(msg, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkCancel, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If
        Catch ex As Exception
            ' Any failure clears both flags, so the caller sees neither a cancel nor a location
            ' update.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

    Private Sub ControlLinesChange_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles ControlLinesChange.DropDown
        PopulateControlLines()
    End Sub

    ''' <summary>
    ''' Keeps the allowed values whose allowed tag, read at the same index, equals the tag of the
    ''' selected port interface. For example, interface tag 2 with tags {1,2,2} and values {A,B,C}
    ''' leaves B and C in the list.
    ''' </summary>
    Private Sub PopulateControlLines()
        Try
            If Unit Is Nothing Then Exit Sub
            If Me.ControlLinesChange.valrevexGrpIndex < 0 Then Exit Sub
            If PortInterface.Text = "" Then Exit Sub
            Dim interfaceTag As Integer = PortInterface.ValueTag(PortInterface.Text)
            ' The lookup takes the control's group index minus one, after a negative index was
            ' rejected above.
            Dim dp As Service.Data.IDatapoint = Unit.DatapointByName(Me.ControlLinesChange.valrevexGrpIndex - 1, _
               ControlLinesChange.valrevexDpName)
            If (Not dp Is Nothing) Then
                Dim vals As Array = dp.AllowedValues
                Dim tags As Array = dp.AllowedTags
                If vals Is Nothing Then Exit Sub
                ' The list is cleared only once allowed values exist, so a datapoint without them
                ' leaves the previous items.
                ControlLinesChange.Items.Clear()
                Dim ii As Integer
                For ii = 0 To vals.Length - 1
                    Dim val As Integer = Convert.ToInt32(tags.GetValue(ii))
                    Dim value As Object = vals.GetValue(ii)
                    If interfaceTag = val Then
                        ControlLinesChange.Items.Add(value)
                    End If
                Next
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & "PopulateControlLines")
        End Try
    End Sub

    Private Sub AnalyzerMode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AnalyzerMode.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            If AnalyzerMode.Text = "" Then
                PrbsReset.Enabled = False
            Else
                ' PrbsReset is usable only for the analyzer mode whose tag is 2. An empty mode
                ' disables it, and any error is ignored.
                PrbsReset.Enabled = (AnalyzerMode.ValueTag(AnalyzerMode.Text) = 2)
            End If
        Catch
        End Try
    End Sub

    Private Sub Rate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Rate.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            If Rate.Text = "" Then Exit Sub
            Dim bps As Integer = 0
            Try
                ' The ' kb/s' suffix is stripped before the tag lookup, so '64 kb/s' is looked up
                ' as '64'. A failed lookup leaves bps at 0, which skips the channel update.
                bps = Rate.ValueTag(Rate.Text.Replace(" kb/s", ""))
            Catch
            End Try
            If bps > 0 Then
                Channels.valrevexDisableChannel = bps
            End If
            ' While the mismatch checkbox has no pending edit, a tag above 1 brings
            ' EnableChannelMismatch2 in front of its siblings and a lower tag sends it behind.
            If Not EnableChannelMismatch.IsEdited Then
                If bps > 1 Then
                    EnableChannelMismatch2.BringToFront()
                Else
                    EnableChannelMismatch2.SendToBack()
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Starts at 0, and a failed read of the unit's version sets it to -1. Thresholds below 7, at
    ''' 7, above 7 and from 9 select the address and mismatch behaviour.
    ''' </summary>
    Private m_UnitVersion As Integer
    ''' <summary>
    ''' Below version 7 only the own-address field accepts text. At 7 the checkbox uses the
    ''' AddressableOld datapoint, and above 7 it uses Addressable. From 7 on, the labels are left to
    ''' Addressable_CheckedChanged. A version of -1 returns before anything, including the mismatch
    ''' update.
    ''' </summary>
    Private Sub UpdateCctAddrControls()
        Try
            If m_UnitVersion < 0 Then Exit Sub
            Select Case m_UnitVersion
                Case Is < 7
                    Addressable.Enabled = False
                    lblMyAddress.Enabled = True
                    MyAddress.valrevexDisableText = False
                    lblFarAddress.Enabled = False
                    lblRcvdAddress.Enabled = False
                    FarAddress.valrevexDisableText = True
                    FarAddress.Enabled = False
                    RcvdAddress.valrevexDisableText = True
                    RcvdAddress.Enabled = False
                Case 7
                    Addressable.Enabled = True
                    Addressable.valrevexDpName = "AddressableOld"
                    FarAddress.Enabled = True
                    RcvdAddress.Enabled = True
                Case Is > 7
                    Addressable.Enabled = True
                    Addressable.valrevexDpName = "Addressable"
                    FarAddress.Enabled = True
                    RcvdAddress.Enabled = True
            End Select
            UpdateenableChannelMismatch()
        Catch
        End Try
    End Sub


    Private Sub UpdateenableChannelMismatch()
        ' From version 9 the mismatch checkbox is editable, and both it and EnableChannelMismatch2
        ' show only while Addressable is checked. Below 9, including -1 and the initial 0, both
        ' stay hidden.
        If m_UnitVersion >= 9 Then
            Me.EnableChannelMismatch.Enabled = True
            Me.EnableChannelMismatch.valrevexDisableText = False
            Me.EnableChannelMismatch.Visible = Me.Addressable.Checked
            Me.EnableChannelMismatch2.Visible = Me.EnableChannelMismatch.Visible
        Else
            Me.EnableChannelMismatch.Enabled = False
            Me.EnableChannelMismatch.valrevexDisableText = True
            Me.EnableChannelMismatch.Visible = False
            Me.EnableChannelMismatch2.Visible = False
        End If

    End Sub

    Private Sub RcvdAddress_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RcvdAddress.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            If RcvdAddress.Enabled Then
                ' The address field stays shown when it is text-disabled, empty or '-'. Only a
                ' numeric value of exactly 4096 hides it and shows AIS instead. Non-numeric text
                ' makes CInt throw, which is reported through TransferError.
                If RcvdAddress.valrevexDisableText OrElse RcvdAddress.Text = "" OrElse RcvdAddress.Text = "-" Then
                    RcvdAddress.Visible = True
                    AIS.Visible = False
                Else
                    If CInt(RcvdAddress.Text) = 4096 Then
                        Me.RcvdAddress.Visible = False
                        Me.AIS.Visible = True
                    Else
                        RcvdAddress.Visible = True
                        AIS.Visible = False

                    End If
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".RcvdAddress_ValueChanged")
        End Try

    End Sub

    Private Sub Addressable_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Addressable.CheckedChanged
        Try
            If Unit Is Nothing Then Exit Sub
            ' Called first so the mismatch checkbox's visibility follows the new checked state.
            UpdateenableChannelMismatch()

            ' Below version 7, every address field stays disabled whatever the checkbox state.
            If m_UnitVersion < 7 Then
                lblMyAddress.Enabled = False
                lblFarAddress.Enabled = False
                lblRcvdAddress.Enabled = False
                MyAddress.valrevexDisableText = True
                FarAddress.valrevexDisableText = True
                RcvdAddress.valrevexDisableText = True
                AIS.valrevexDisableText = True
            Else
                ' When Addressable itself is text-disabled, the address fields keep their current
                ' state. Otherwise each label and field, AIS included, follows the checkbox.
                If Not Addressable.valrevexDisableText Then
                    lblMyAddress.Enabled = Addressable.Checked
                    lblFarAddress.Enabled = Addressable.Checked
                    lblRcvdAddress.Enabled = Addressable.Checked
                    MyAddress.valrevexDisableText = Not Addressable.Checked
                    FarAddress.valrevexDisableText = Not Addressable.Checked
                    RcvdAddress.valrevexDisableText = Not Addressable.Checked
                    AIS.valrevexDisableText = Not Addressable.Checked
                End If
            End If
        Catch
        End Try
    End Sub

    Private Sub Rate_OnCbValueChanged(ByVal cb As valrevexComboBox) Handles Rate.OnCbValueChanged
        Try
            If Unit Is Nothing Then Exit Sub
            If Me.Rate.Text = "" Then Exit Sub
            Dim bps As Integer = 0
            Try
                bps = Rate.ValueTag(Rate.Text.Replace(" kb/s", ""))
            Catch
            End Try
            ' For tags 0 and 1, a pending mismatch edit is cancelled, but only while the rate
            ' itself is unedited. Any other tag, negative included, forces the mismatch checkbox
            ' on once the rate has been edited.
            Select Case bps
                Case 0, 1
                    If Rate.IsEdited = False Then
                        If Me.EnableChannelMismatch.IsEdited Then
                            CType(Me.EnableChannelMismatch, DatapointCustomControl).Cancel()
                        End If
                    End If
                Case Else
                    If Rate.IsEdited Then
                        Me.EnableChannelMismatch.Checked = True
                    End If
            End Select
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Works with Rate_OnCbValueChanged, so that unchecking the mismatch box is undone while an
    ''' edited rate has a tag other than 0 or 1. The assignment runs only when the box is unchecked,
    ''' so any event it raises finds the box checked and changes nothing.
    ''' </summary>
    Private Sub EnableChannelMismatch_OnCbValueChanged(ByVal cb As valrevexCheckBox) Handles EnableChannelMismatch.OnCbValueChanged
        Try
            If Unit Is Nothing Then Exit Sub
            If Me.Rate.Text = "" Then Exit Sub
            If Rate.IsEdited = False Then Exit Sub
            Dim bps As Integer = 0
            Try
                bps = Rate.ValueTag(Rate.Text.Replace(" kb/s", ""))
            Catch
            End Try
            Select Case bps
                Case 0, 1
                    Exit Sub
                Case Else
                    If Me.EnableChannelMismatch.Checked = False Then
                        Me.EnableChannelMismatch.Checked = True
                    End If
            End Select
        Catch
        End Try
    End Sub

End Class
