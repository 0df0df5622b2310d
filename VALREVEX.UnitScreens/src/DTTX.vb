''' <summary>
''' A unit screen control that registers its nested child controls with the base class when built.
''' Before a configuration is applied, it asks the user to confirm Rack, Shelf or Slot changes. It
''' shows the acknowledge button while any trip status box is orange.
''' </summary>
Public Class DTTX
    Inherits UnitBaseControl

    Public Sub New()
        ' This call is required by the designer.

        InitializeComponent()
        ' Only the children of each top-level control are registered; the top-level controls
        ' themselves and any deeper descendants are not.
        For Each ctl As Control In Me.Controls
            For Each ctl1 As Control In ctl.Controls
                AddDpControl(ctl1, 0)
            Next
        Next
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            ' A Rack edit prompts only when the unit is not local, while a Shelf or Slot edit
            ' always prompts.
            If ((Not UnitIsLocal) And (Rack.IsEdited)) OrElse Shelf.IsEdited OrElse Slot.IsEdited Then
                Dim msg As String = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                msg &= "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                msg &= "You will not be able to Undo last changes. Proceed?"
                If MsgBox(msg, MsgBoxStyle.Critical + MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If
        Catch ex As Exception
            ' If anything throws, configuration goes ahead without updating the physical location.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub


    Private Sub TripStatus_TextChanged(sender As System.Object, e As System.EventArgs) Handles TripStatus1.TextChanged, TripStatus2.TextChanged, TripStatus3.TextChanged, TripStatus4.TextChanged
        Try
            ' This is recomputed only when a status text changes, reading each box's current back
            ' colour; orange on any one of the four shows the button.
            AckButton.Visible = (TripStatus1.BackColor = Color.Orange) Or (TripStatus2.BackColor = Color.Orange) Or (TripStatus3.BackColor = Color.Orange) Or (TripStatus4.BackColor = Color.Orange)
        Catch
        End Try
    End Sub

End Class
