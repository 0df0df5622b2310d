Public Class ds3
    Inherits UnitBaseControl


    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Registers the controls nested one level inside each top-level container, so the
        ' containers themselves are not passed to AddDpControl; this runs after
        ' InitializeComponent, which creates them.
        Dim c, g As Control
        For Each c In Me.Controls
            For Each g In c.Controls
                AddDpControl(g, 0)
            Next
        Next

    End Sub

    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            ' And binds tighter than OrElse, so the local-unit check only limits the Rack edit; an
            ' edited Shelf or Slot always shows the prompt.
            If Not UnitIsLocal And Rack.IsEdited OrElse Shelf.IsEdited OrElse Slot.IsEdited Then
                Dim msg As String = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                msg &= "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                msg &= "You will not be able to Undo last changes. Proceed?"
                ' Only OK accepts; Cancel or closing the box takes the abort branch.
                Dim result As MsgBoxResult = MsgBox(msg, MsgBoxStyle.Critical Or MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "Configure Rack, Shelf, Slot")
                If result = MsgBoxResult.Ok Then
                    ' Both flags are ByRef, so the caller reads the user's choice from them.
                    UpdatePhysLocation = True ' signals Unit to update its location
                Else
                    Cancel = True ' signals Unit to abort everything
                    UpdatePhysLocation = False
                End If
            End If
        Catch ex As Exception
            ' Any exception clears both flags, so configuration goes on without a location update.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

    Private Sub AnalyzerMode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AnalyzerMode.TextChanged
        Try
            ' Only the exact text "Disabled" shows the BPV fields; any other value, empty
            ' included, shows the PRBS fields instead, so just one group is ever visible.
            If AnalyzerMode.Text = "Disabled" Then
                Me.lblBpvCount.Visible = True
                Me.BpvBer.Visible = True
                Me.BpvCount.Visible = True
                Me.lblBpvThreshold.Visible = True
                Me.lblPrbsLock.Visible = False
                Me.lblPrbs.Visible = False
                Me.PrbsLock.Visible = False
                Me.PrbsBer.Visible = False
                Me.PrbsCount.Visible = False
            Else
                Me.lblBpvCount.Visible = False
                Me.BpvBer.Visible = False
                Me.BpvCount.Visible = False
                Me.lblBpvThreshold.Visible = False
                Me.lblPrbsLock.Visible = True
                Me.lblPrbs.Visible = True
                Me.PrbsLock.Visible = True
                Me.PrbsBer.Visible = True
                Me.PrbsCount.Visible = True
            End If
        Catch
        End Try
    End Sub

End Class
