' Builds a unit screen that passes its nested controls to AddDpControl on construction, asks for
' confirmation before applying rack, shelf or slot changes, and updates the unit label and
' AlarmEnabled when a unit is assigned.
Imports VALREVEX.Code
Imports System.Windows.Forms
Imports VALREVEX.Service.Extensions

Public Class PTM

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        For Each ctlParent As Control In Controls
            ' Only controls nested exactly one level below the form are registered; controls
            ' placed directly on the form, or nested deeper, are skipped.
            For Each ctlChild As Control In ctlParent.Controls
                Me.AddDpControl(ctlChild, 0)
            Next
        Next

    End Sub

    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            ' Rack edits count only for non-local units, while shelf or slot edits always prompt;
            ' And does not short-circuit, so Rack.IsEdited() runs even for local units.
            If (UnitIsLocal() = False And Rack.IsEdited()) _
            OrElse Shelf.IsEdited() OrElse Slot.IsEdited() Then        'Check for rack, shelf, board config changes
                Dim msg As String = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                msg &= "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                msg &= "You will not be able to Undo last changes. Proceed?"
                If (MsgBox(msg, MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok) Then
                    UpdatePhysLocation = True
                Else
                    Cancel = True       'Cancel Apply and prevent update
                    UpdatePhysLocation = False
                End If
            End If
        Catch ex As Exception
            ' Any exception resets both flags to False.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

    <System.CLSCompliant(False)>
    Protected Overrides Property Unit() As Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal Value As Service.Data.IUnit)
            Try
                lblUnitName.Text = "Unit loading..."
                AlarmEnabled.Enabled = True
                MyBase.Unit = Value
                If Value Is Nothing Then Return
                ' A Nothing unit leaves AlarmEnabled enabled; otherwise it is enabled only when
                ' Version is above zero.
                AlarmEnabled.Enabled = (Value.Version > 0)

            Catch ex As Exception
                Me.TransferError(ex, "Unit set")
            End Try
        End Set
    End Property
End Class
