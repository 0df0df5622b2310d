' A unit screen that enables, disables and hides its circuit, far and received address controls,
' the addressable checkbox and the channel-mismatch control according to the version of the unit
' it shows. Setting Unit stores the version, runs UpdateCctAddrControls (which calls
' UpdateenableChannelMismatch), hands the unit to the base class, then replays
' Addressable_CheckedChanged so the text-disable flags match the checkbox. The event handlers
' return early while Unit is Nothing. ConfigureValidate asks for confirmation before rack, shelf
' or slot changes are applied.
Imports VALREVEX.CommonGuiCommands
Imports VALREVEX.Service.Extensions
<CLSCompliant(False)> _
Partial Public Class _64K_G703
    Inherits UnitBaseControl

    ''' <summary>
    ''' Version of the current unit, or -1 when reading Version threw; every enable rule below
    ''' branches on it.
    ''' </summary>
    Private m_UnitVersion As Integer = 0

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.  
        ' provide groupId & configid to controls for data update
        For Each gb As Control In Me.Controls
            ' Only the direct children of each top-level control are registered, so deeper nesting
            ' is not reached.
            For Each ctrl As Control In gb.Controls
                AddDpControl(ctrl, 0)
            Next
        Next
    End Sub

    <CLSCompliant(False)> _
    Protected Overrides Property Unit() As Global.VALREVEX.Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal value As Global.VALREVEX.Service.Data.IUnit)
            Try
                lblUnitName.Text = "Unit loading..."
                If Not value Is Nothing Then
                    Try
                        m_UnitVersion = value.Version
                    Catch
                        m_UnitVersion = -1
                    End Try
                    ' The version must be stored before this call because the call branches on it;
                    ' a -1 version leaves the address controls as they were.
                    UpdateCctAddrControls()
                End If
                MyBase.Unit = value
                If value Is Nothing Then
                    Return
                End If
                ' Runs only after MyBase.Unit is assigned, because the handler reads Unit and
                ' returns early while it is Nothing.
                Addressable_CheckedChanged(Nothing, Nothing)
            Catch ex As Exception
                ' Any failure while loading is reported through TransferError instead of
                ' propagating to the caller.
                TransferError(ex, "Unit set")
            End Try
        End Set
    End Property

    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            ' A rack edit counts only for a non-local unit, while shelf or slot edits always
            ' trigger the prompt.
            If (Not UnitIsLocal And Rack.IsEdited) OrElse Shelf.IsEdited OrElse Slot.IsEdited Then
                Dim str As String = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                str += "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                str += "You will not be able to Undo last changes. Proceed?"
                ' OK sets UpdatePhysLocation and leaves Cancel untouched; Cancel sets Cancel and
                ' clears UpdatePhysLocation.
                If MsgBox(str, MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If

        Catch ex As Exception
            ' On an exception neither cancel nor a location update is requested.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

    Private Sub AnalyzerMode_TextChanged(sender As System.Object, e As System.EventArgs) Handles AnalyzerMode.TextChanged
        Try
            If Unit Is Nothing Then Return
            If AnalyzerMode.Text <> "" Then
                ' PrbsReset is enabled only when the selected mode's tag is 1; empty text leaves
                ' it as it was.
                PrbsReset.Enabled = (AnalyzerMode.ValueTag(AnalyzerMode.Text) = 1)
            End If
        Catch
        End Try
    End Sub

    Private Sub UpdateCctAddrControls()
        Try
            If m_UnitVersion < 0 Then Return
            ' For example, version 2 enables the fields but binds the checkbox to
            ' "AddressableOld", while version 5 uses "Addressable".
            Select Case m_UnitVersion

                Case 0, 1 'original block
                    Me.Addressable.Enabled = False
                    Me.lblFarAddress.Enabled = False
                    Me.FarAddress.valrevexDisableText = True
                    Me.FarAddress.Enabled = False
                    Me.lblRcvdAddress.Enabled = False
                    Me.RcvdAddress.valrevexDisableText = True
                    Me.RcvdAddress.Enabled = False
                    Me.lblCircuitAddress.Enabled = True
                    Me.CircuitAddress.valrevexDisableText = False
                    Me.CircuitAddress.Enabled = True

                ' Unlike versions 0 and 1, this branch does not touch the labels or the
                ' disable-text flags.
                Case 2 'Mid block
                    Me.Addressable.Enabled = True
                    Addressable.valrevexDpName = "AddressableOld"
                    Me.FarAddress.Enabled = True
                    Me.RcvdAddress.Enabled = True
                    Me.CircuitAddress.Enabled = True

                Case Is >= 3
                    Me.Addressable.Enabled = True
                    Addressable.valrevexDpName = "Addressable"
                    Me.CircuitAddress.Enabled = True
                    Me.RcvdAddress.Enabled = True
                    Me.FarAddress.Enabled = True

            End Select
            ' Reached for every non-negative version, including those above 3.
            UpdateenableChannelMismatch()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub UpdateenableChannelMismatch()
        ' From version 4 the control is shown only while Addressable is checked; below that it
        ' stays hidden and disabled.
        If m_UnitVersion >= 4 Then
            Me.EnableChannelMismatch.Enabled = True
            Me.EnableChannelMismatch.valrevexDisableText = False
            Me.EnableChannelMismatch.Visible = Me.Addressable.Checked
        Else
            Me.EnableChannelMismatch.Enabled = False
            Me.EnableChannelMismatch.Visible = False
            Me.EnableChannelMismatch.valrevexDisableText = True
        End If
    End Sub

    Private Sub RcvdAddress_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RcvdAddress.TextChanged
        Try
            If Unit Is Nothing Then Return
            If Me.RcvdAddress.Enabled Then
                ' Disabled, empty or "-" text shows the address field and hides AIS, then skips
                ' the numeric check.
                If RcvdAddress.valrevexDisableText OrElse RcvdAddress.Text = "" OrElse RcvdAddress.Text = "-" Then
                    RcvdAddress.Visible = True
                    AIS.Visible = False
                    GoTo ok
                End If
                ' A value of 4096 swaps the field for AIS; non-numeric text makes CType throw,
                ' which is reported through TransferError.
                If CType(RcvdAddress.Text, Integer) = 4096 Then
                    RcvdAddress.Visible = False
                    AIS.Visible = True
                Else
                    RcvdAddress.Visible = True
                    AIS.Visible = False
                End If
            End If
ok:
        Catch ex As Exception
            TransferError(ex, Me.Name & ".RcvdAddress_ValueChanged")
        End Try
    End Sub

    Private Sub Addressable_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Addressable.CheckedChanged
        Try
            If Unit Is Nothing Then Return
            UpdateenableChannelMismatch()
            ' Only versions 3 and up tie the labels and disable-text flags to the checkbox;
            ' unchecking it disables the three labels and sets disable text on all four fields.
            If m_UnitVersion >= 3 Then
                If Not Addressable.valrevexDisableText Then
                    Dim addr As Boolean = Addressable.Checked
                    lblCircuitAddress.Enabled = addr
                    lblFarAddress.Enabled = addr
                    lblRcvdAddress.Enabled = addr
                    CircuitAddress.valrevexDisableText = Not addr
                    FarAddress.valrevexDisableText = Not addr
                    RcvdAddress.valrevexDisableText = Not addr
                    AIS.valrevexDisableText = Not addr
                End If
            End If
        Catch
        End Try
    End Sub
End Class
