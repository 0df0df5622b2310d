' Screen form for one unit type that registers its nested controls at construction and reacts to
' edits and value changes. Before configuration is applied, it asks for confirmation when the
' physical location is edited. It reports the outcome through the Cancel and UpdatePhysLocation
' flags. While the unit is loaded, it swaps the ActualRcvdBC96 field for the AIS indicator when
' the value is 4096. It also shows AckButton while any trip status is orange.
Partial Public Class DTTR

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim ctlCtl As Control
        Dim objCtl As Control
        ' Only controls exactly one level below the form's top-level controls are registered; the
        ' top-level containers and any deeper controls are not passed to AddDpControl.
        For Each ctlCtl In Me.Controls
            For Each objCtl In ctlCtl.Controls
                AddDpControl(objCtl, 0)
            Next
        Next

    End Sub

    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)

        Try
            'Test if Rack, Shelf, Slot is changed
            If ((Not UnitIsLocal) And Rack.IsEdited) = True OrElse Shelf.IsEdited = True OrElse Slot.IsEdited = True Then

                Dim sMsg As String = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                sMsg &= "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                sMsg &= "You will not be able to Undo last changes. Proceed?"

                If MsgBox(sMsg, MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    ' Cancel is left as the caller passed it, so confirming does not clear an
                    ' earlier cancel.
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If

            End If
        Catch ex As Exception
            ' If the check throws, configuration goes ahead without a location update.
            Cancel = False
            UpdatePhysLocation = False
        End Try

    End Sub

    Private Sub ActualRcvdBC96_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActualRcvdBC96.TextChanged
        Try

            If Unit Is Nothing Then
                Exit Sub
            End If

            ' A disabled field keeps its current visibility.
            If ActualRcvdBC96.Enabled Then
                If ActualRcvdBC96.valrevexDisableText = False Then
                    If ActualRcvdBC96.Text = "" OrElse ActualRcvdBC96.Text = "-" Then
                        ActualRcvdBC96.Visible = True
                        AIS.Visible = False
                    Else
                        ' Text "4096" hides the field and shows AIS. Non-numeric text makes CInt
                        ' throw, so visibility stays unchanged and the error goes to
                        ' TransferError.
                        If CInt(ActualRcvdBC96.Text) = 4096 Then
                            ActualRcvdBC96.Visible = False
                            AIS.Visible = True
                        Else
                            ActualRcvdBC96.Visible = True
                            AIS.Visible = False
                        End If
                    End If
                Else
                    ActualRcvdBC96.Visible = True
                    AIS.Visible = False
                End If
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".ActualRcvdBC96_ValueChanged")
        End Try
    End Sub

    Private Sub TripStatus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TripStatus1.TextChanged, TripStatus2.TextChanged, TripStatus3.TextChanged, TripStatus4.TextChanged
        Try
            ' All four statuses are rechecked whenever any one of them changes text.
            AckButton.Visible = TripStatus1.BackColor.Equals(Drawing.Color.Orange) Or TripStatus2.BackColor.Equals(Drawing.Color.Orange) Or TripStatus3.BackColor.Equals(Drawing.Color.Orange) Or TripStatus4.BackColor.Equals(Drawing.Color.Orange)
        Catch ex As Exception

        End Try
    End Sub

End Class
