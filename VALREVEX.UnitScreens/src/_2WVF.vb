' Unit screen that links its signalling controls to the loaded unit. The constructor registers
' nested controls with the base. The Unit setter enables or disables signalling controls from the
' unit's display option before passing the unit to the base. ConfigureValidate asks the user to
' confirm Rack, Shelf or Slot edits, and the NeedClearTest text picks which test controls are
' shown.
Imports VALREVEX.Service.Extensions.UnitExtensions
Imports VALREVEX.WorkBench

<System.CLSCompliant(False)> _
Public Class _2WVF
    Inherits UnitBaseControl

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Dim ctrl As Control
        Dim subctrl As Control

        ' Only grandchildren (controls inside each top-level container) are registered; top-level
        ' controls and deeper levels are not.
        For Each ctrl In Me.Controls
            For Each subctrl In ctrl.Controls
                AddDpControl(subctrl, 0)
            Next
        Next

    End Sub

    <System.CLSCompliant(False)> _
    Protected Overloads Overrides Property Unit() As Global.VALREVEX.Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal Value As Global.VALREVEX.Service.Data.IUnit)
            Try
                If Value IsNot Nothing Then
                    ' The controls are adjusted before the base stores the unit; a display option
                    ' of 5 passes True (enabled), while 4 or below passes False.
                    AdjustControls(Global.VALREVEX.Service.Extensions.EntityExtensions.DisplayOption(Value) > 4)
                End If

                MyBase.Unit = Value
            Catch ex As Exception
                TransferError(ex, "Unit set")
            End Try
        End Set
    End Property

    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Dim stMsg As String
        Try
            ' And binds tighter than OrElse, so the local check applies only to Rack, and a Shelf
            ' or Slot edit always prompts.
            If UnitIsLocal = False And Rack.IsEdited = True OrElse _
                Shelf.IsEdited = True OrElse Slot.IsEdited = True Then 'Begin Rack - Shelf - Slot configuration by user
                stMsg = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                stMsg += "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                stMsg += "You will not be able to Undo last changes. Proceed?"

                If MsgBox(stMsg, MsgBoxStyle.OkCancel + MsgBoxStyle.Question + MsgBoxStyle.Critical, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If

            End If 'End Rack - Shelf - Slot configuration by user

        Catch ex As Exception
            ' A failure clears both flags, so validation continues without a location update.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

    Private Sub AdjustControls(Optional ByVal doDisable As Boolean = True)
        Try
            ' Enabled takes the argument directly, so True enables these controls.
            SignallingMode.Enabled = doDisable
            grbSignalMonitor.Enabled = doDisable
            grbSignalSetup.Enabled = doDisable
            lblXmtSigTestMode.Enabled = doDisable
            XmtSigTestMode.Enabled = doDisable
            lblRcvSigTestMode.Enabled = doDisable
            RcvSigTestMode.Enabled = doDisable
        Catch
        End Try
    End Sub

    Private Sub NeedClrTest_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeedClearTest.TextChanged
        Dim flagBoolean As Boolean
        Try
            ' Empty text leaves visibility unchanged; "-" shows the test modes and hides
            ' clrSigTest, and any other text does the reverse.
            If NeedClearTest.Text = "" Then Exit Try
            flagBoolean = (NeedClearTest.Text = "-")
            clrSigTest.Visible = Not (flagBoolean)
            XmtSigTestMode.Visible = flagBoolean
            RcvSigTestMode.Visible = flagBoolean
            lblXmtSigTestMode.Visible = flagBoolean
            lblRcvSigTestMode.Visible = flagBoolean

        Catch
        End Try
    End Sub
End Class
