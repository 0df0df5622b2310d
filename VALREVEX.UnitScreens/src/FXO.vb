Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

''' <summary>A 2W FXO unit control.</summary>
Public Partial Class FXO

    ''' <summary>Initializes a new instance of the <see cref="FXO"/> class.</summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        For Each container As Control In Controls
            ' Only controls one level inside each top-level container are passed on; controls
            ' placed directly on the panel, or nested deeper, are not registered here.
            For Each ctrl As Control In container.Controls
                AddDpControl(ctrl, 0)
            Next
        Next
    End Sub

    ''' <summary>Validates any local Rack, Shelf and Slot changes.</summary>
    ''' <param name="Cancel">Indicates if the update should be canceled.</param>
    ''' <param name="UpdatePhysLocation">Indicates if the Phys Location should be updated.</param>
    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            ' ----------
            ' Do we need to warn the user and update Phys Location
            ' ----------
            If Not UnitIsLocal And Rack.IsEdited OrElse Shelf.IsEdited OrElse Slot.IsEdited Then
                Dim message = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                message += "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                message += "You will not be able to Undo last changes. Proceed?"
                If MsgBox(message, MsgBoxStyle.Question + MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    UpdatePhysLocation = True
                Else
                    ' Cancel stops the whole configuration, not only the location change.
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If
        Catch ex As Exception
            ' A failure lets configuration go ahead, but without updating the physical
            ' location.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

    ''' <summary>Populates the transmit test signalling combobox for the selected signalling mode.</summary>
    ''' <param name="sender">Default Event Parameter.</param>
    ''' <param name="e">Default Event Parameter.</param>
    Private Sub XmtTestSig_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XmtTestSig.DropDown
        ' The list is rebuilt on every drop-down so it follows the signalling mode selected at
        ' that moment.
        Try
            PopulateTestSignalling(XmtTestSig, SignallingMode)
        Catch ex As Exception
            TransferError(ex, Name & "XmtTestSig_DropDown")
        End Try
    End Sub

    ''' <summary>Populates the receive test signalling combobox for the selected signalling mode.</summary>
    ''' <param name="sender">Default Event Parameter.</param>
    ''' <param name="e">Default Event Parameter.</param>
    Private Sub RcvTestSig_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RcvTestSig.DropDown
        Try
            PopulateTestSignalling(RcvTestSig, SignallingMode)
        Catch ex As Exception
            TransferError(ex, Name & "RcvTestSig_DropDown")
        End Try
    End Sub

    ''' <summary>Fills a test signalling dropdown with the allowed values that match the selected signalling mode.</summary>
    ''' <param name="TestSigCombo">The dropdown on this UserControl to be populated</param>
    ''' <param name="SignalingMode">The signalling mode dropdown</param>
    Private Sub PopulateTestSignalling(ByVal TestSigCombo As valrevexComboBox, ByVal SignalingMode As valrevexComboBox)
        Try
            ' ----------
            ' Do we have a base unit?
            ' ----------
            If Unit Is Nothing Then
                Return
            End If
            ' The group index is 1-based and is reduced by one for the datapoint lookup, so 0
            ' or less names no group.
            If TestSigCombo.valrevexGrpIndex <= 0 Then
                Return
            End If


            ' ----------
            ' Do we have a signalling mode
            ' ----------
            If SignalingMode.Text = "" Then
                Return
            End If
            ' The empty check runs before trimming, so whitespace-only text gives an empty
            ' mode, and every value then passes the prefix test.
            Dim mode = Trim(SignalingMode.Text)


            ' ----------
            ' Get the datapoint
            ' ----------
            Dim oDp = Unit.DatapointByName(TestSigCombo.valrevexGrpIndex - 1, TestSigCombo.valrevexDpName)
            If Not oDp Is Nothing Then

                ' ----------
                ' Get the datapoint's settings
                ' ----------
                Dim values As Array = oDp.AllowedValues
                ' Returning here, or when no datapoint is found, leaves the previous list in
                ' place, because clearing only happens below.
                If values Is Nothing Then
                    Return
                End If

                ' ----------
                ' fill the combo with the allowed values for the appropriate signalling mode
                ' ----------
                TestSigCombo.Items.Clear()
                For i As Integer = 0 To values.Length - 1
                    Dim value = values.GetValue(i)

                    If Not value Is Nothing Then
                        Dim str = value.ToString
                        ' Values are matched by prefix, case-sensitively. For example, mode
                        ' "AB" keeps "AB-1" but not "X-AB". "-" is always kept so the list can
                        ' still be cleared.
                        If str.StartsWith(mode) OrElse str = "-" Then TestSigCombo.Items.Add(str)
                    End If
                Next
            End If
        Catch ex As Exception
            TransferError(ex, Name & "PopulateTestSignalling")
        End Try
    End Sub

End Class
