' Connects this unit screen's designer controls to unit datapoints and keeps dependent controls in
' step with each other. The constructor registers the children of each top-level control. The Unit
' setter records the unit version and then re-applies the address enabling rules. The change
' handlers react to text, check and color changes on bound controls; most exit early while no unit
' is assigned and swallow or report exceptions. ConfigureValidate asks the user before a rack,
' shelf or slot change goes ahead.
Imports VALREVEX.Service
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Public Class Ocudp

    ''' <summary>
    ''' Version of the assigned unit, or -1 when reading it threw; it is left unchanged when the
    ''' unit is cleared to Nothing.
    ''' </summary>
    Private m_UnitVersion As Integer = 0

    Sub New()
        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()
        Dim control As Control
        ' Add any initialization after the InitializeComponent() call.
        For Each control In Me.Controls
            For Each subcontrol As Control In control.Controls
                Me.AddDpControl(subcontrol, 0)
            Next
        Next
    End Sub

    <CLSCompliant(False)>
    Protected Overrides Property Unit() As IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal Value As IUnit)
            Try
                If Value IsNot Nothing Then
                    ' A failing Version read must not stop the unit being assigned, so it is
                    ' caught here and recorded as -1.
                    Try
                        Me.m_UnitVersion = Value.Version
                    Catch
                        Me.m_UnitVersion = -1
                    End Try
                End If
                MyBase.Unit = Value
                If Value Is Nothing Then Exit Property
                ' Re-applies the Addressable rules so the address fields match the new unit's
                ' checkbox state without waiting for a user click.
                Addressable_CheckedChanged(Nothing, Nothing)
            Catch ex As Exception
                Me.TransferError(ex, "Unit set")

            End Try
        End Set
    End Property

    ''' <summary>
    ''' When no location field is edited, both ByRef flags are left as the caller passed them. On OK
    ''' only UpdatePhysLocation is set; on Cancel the configuration is cancelled with no location
    ''' update; any exception clears both flags.
    ''' </summary>
    Protected Overloads Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            ' Rack edits count only when the unit is not local, while Shelf or Slot edits always
            ' trigger the prompt; the non-short-circuit And still evaluates Rack.IsEdited for a
            ' local unit.
            If ((Not UnitIsLocal And Rack.IsEdited) OrElse Shelf.IsEdited OrElse Slot.IsEdited) Then
                Dim ChangeLocationError As String
                ChangeLocationError = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                ChangeLocationError &= "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                ChangeLocationError &= "You will not be able to Undo last changes. Proceed?"
                If MsgBox(ChangeLocationError, MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If
        Catch ex As Exception
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

    Private Sub AnalyzerMode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AnalyzerMode.TextChanged
        Try
            If MyBase.Unit Is Nothing Then Exit Sub
            ' Tag 1 enables the reset button and tag 0 greys out the result text; any other tag
            ' gives False for both.
            Me.PrbsReset.Enabled = IIf(Me.AnalyzerMode.ValueTag(AnalyzerMode.Text) = 1, True, False)
            Me.PrbsResult.valrevexDisableText = IIf(Me.AnalyzerMode.ValueTag(AnalyzerMode.Text) = 0, True, False)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Turns every address control back on and renames the Addressable datapoint regardless of the
    ''' checkbox, so the Checked state is not applied here.
    ''' </summary>
    Private Sub UpdateCctAddrControls()
        Try
            Me.Addressable.Enabled = True
            Me.Addressable.valrevexDpName = "Addressable"
            Me.lblFarAddress.Enabled = True
            Me.FarAddress.valrevexDisableText = False
            Me.FarAddress.Enabled = True
            Me.lblRcvdAddress.Enabled = True
            Me.RcvdAddress.valrevexDisableText = False
            Me.RcvdAddress.Enabled = True
            Me.lblCircuitAddress.Enabled = True
            Me.CircuitAddress.valrevexDisableText = False
            Me.CircuitAddress.Enabled = True
        Catch
        End Try
    End Sub

    Private Sub RcvdAddress_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RcvdAddress.TextChanged
        Try
            If MyBase.Unit Is Nothing Then Exit Sub
            If Me.RcvdAddress.Enabled = True Then

                ' Blank or "-" text is caught before CInt ever sees it; other non-numeric text
                ' throws and is reported, leaving visibility as it was.
                If (Me.RcvdAddress.valrevexDisableText = True OrElse (Me.RcvdAddress.Text = "" OrElse Me.RcvdAddress.Text = "-")) Then
                    Me.RcvdAddress.Visible = True
                    Me.AIS.Visible = False
                ElseIf CInt(Me.RcvdAddress.Text) = 4096 Then
                    Me.RcvdAddress.Visible = False
                    Me.AIS.Visible = True
                Else
                    Me.RcvdAddress.Visible = True
                    Me.AIS.Visible = False
                End If
            End If
        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".RcvdAddress_ValueChanged")
        End Try
    End Sub

    Private Sub Addressable_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Addressable.CheckedChanged
        Try
            If MyBase.Unit Is Nothing Then Exit Sub
            ' Skipped while Addressable itself is disabled or greyed out, so the dependent
            ' controls keep their current state.
            If Me.Addressable.Enabled = True And Me.Addressable.valrevexDisableText = False Then
                Me.lblCircuitAddress.Enabled = Me.Addressable.Checked
                Me.lblFarAddress.Enabled = Me.Addressable.Checked
                Me.lblRcvdAddress.Enabled = Me.Addressable.Checked
                ' Unchecking greys out all four address values, AIS included; checking enables
                ' them again.
                Me.CircuitAddress.valrevexDisableText = Not Me.Addressable.Checked
                Me.FarAddress.valrevexDisableText = Not Me.Addressable.Checked
                Me.RcvdAddress.valrevexDisableText = Not Me.Addressable.Checked
                Me.AIS.valrevexDisableText = Not Me.Addressable.Checked
            End If
        Catch
        End Try
    End Sub

    Private Sub SignalStatus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SignalStatus.TextChanged
        If MyBase.Unit Is Nothing Then Exit Sub
        SigStatus.Text = SignalStatus.Text
    End Sub

    ''' <summary>
    ''' Recomputed only when SignalStatus1 colors change, not when SignalStatus text changes; the
    ''' text "Low" overrides the mirrored colors with red on cornsilk.
    ''' </summary>
    Private Sub SignalStatus_ColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SignalStatus1.ForeColorChanged, SignalStatus1.BackColorChanged
        If MyBase.Unit Is Nothing Then Exit Sub
        If SignalStatus.Text = "Low" Then
            SigStatus.BackColor = System.Drawing.Color.Cornsilk
            SigStatus.ForeColor = System.Drawing.Color.Red
        Else
            SigStatus.BackColor = SignalStatus1.BackColor
            SigStatus.ForeColor = SignalStatus1.ForeColor
        End If
    End Sub

    Private Sub Version_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Version.TextChanged
        Try
            If MyBase.Unit Is Nothing Then Exit Sub
            If Me.Version.Text <> "" AndAlso Me.Version.Text <> "-" Then
                ' Version 0 greys out AlmEnable and any other number enables it, while blank or
                ' "-" also enables it. Non-numeric text throws and is swallowed, keeping the
                ' previous state.
                Me.AlmEnable.valrevexDisableText = (CInt(Me.Version.Text) = 0)
            Else
                Me.AlmEnable.valrevexDisableText = False
            End If
        Catch
        End Try
    End Sub

    Private Sub SignalStatus_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles SigStatus.MouseEnter
        Try
            If MyBase.Unit Is Nothing Then Exit Sub
            ' The hover target is SigStatus, but help is looked up from SignalStatus, whose text
            ' SigStatus mirrors.
            Me.lblHelp.Text = Me.GetHelpDesc(Me.SignalStatus)

        Catch
        End Try
    End Sub

    Private Sub SignalStatus_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles SigStatus.MouseLeave
        Me.lblHelp.Text = ""
    End Sub

    ''' <summary>
    ''' Reads the valrevex properties by late binding, so an object without them throws, which is
    ''' reported through TransferError and yields an empty string.
    ''' </summary>
    Private Function GetHelpDesc(ByVal myControl As Object) As String
        Try
            If MyBase.Unit Is Nothing Then Return ""
            Dim dpnt As IDatapoint
            ' valrevexGrpIndex is 1-based on the controls, but the lookup is 0-based, so group 1
            ' maps to 0.
            dpnt = Unit.DatapointByName(CInt(myControl.valrevexGrpIndex - 1), CStr(myControl.valrevexDpName))
            If dpnt Is Nothing Then Return ""
            Dim dpValue As Object = dpnt.Value(CInt(myControl.valrevexDpArrayIndex))
            If dpValue Is Nothing Then Return ""
            ' The value is matched as a string against the allowed values. An index below zero
            ' means no match, so the datapoint's general description is returned instead of a
            ' value-specific one.
            Dim valNdx As Integer = dpnt.AllowedValueIndex(CStr(dpValue))
            Dim valDesc As String = ""
            If valNdx >= 0 Then
                valDesc = dpnt.AllowedValueDescription(valNdx)
            Else
                valDesc = dpnt.Description
            End If
            Return valDesc
        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ": Help Description not available")
        End Try
        Return ""
    End Function
End Class
