' Handles the combo boxes and help text of an input rate limit editor. A combo change writes its
' text into the current-value array at a bucket taken from the combo's TabIndex and at the shared
' port m_Port. It then colours the combo by comparing it with the stored value, redraws, and
' rescans every current/stored pair through checkForConfig to set m_IsEdited. Enter and hover
' handlers send help text through OnHelpDescriptionChange, and leave handlers clear it with an
' empty string.
Imports VALREVEX.Datapoint

Partial Public Class valrevexGbeInRateLimit
Inherits System.Windows.Forms.UserControl
Implements DatapointCustomControl

    '===============================================================================
    Private Sub InRateLimit_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            Dim cbo As ComboBox = CType(sender, ComboBox)
            ' Integer division groups TabIndex values in tens: TabIndex 1 to 10 gives bucket 0, 11
            ' to 20 gives bucket 1, and TabIndex 21 gives 2.
            Dim bucket As Integer = (cbo.TabIndex - 1) \ 10


            InRateLimitNow(bucket, m_Port) = cbo.Text

            ' Wheat marks a value that differs from the stored one. Setting it back to the stored
            ' text restores the normal window colour.
            If InRateLimitNow(bucket, m_Port) <> InRateLimitVal(bucket, m_Port) Then
                cbo.BackColor = Color.Wheat
            Else
                cbo.BackColor = SystemColors.Window
            End If

            Redraw()
            ' The edited flag comes from a full rescan, not from this combo alone. Reverting this
            ' combo clears it only if every other pair also matches.
            m_IsEdited = checkForConfig()
            ' OnValueChange is raised only while some difference remains, so reverting the last
            ' edit raises nothing.
            If m_IsEdited Then
                RaiseEvent OnValueChange()
            End If


        Catch ex As Exception
            ' Errors go to the host through PassError rather than being rethrown, so the UI keeps
            ' running.
            RaiseEvent PassError(ex, Me.Name & ".RateLimit_TextChanged")
        End Try

    End Sub

    ''' <summary>
    ''' Returns True at the first current value that differs from its stored value. If nothing
    ''' differs, it returns False, so reverting every edit clears the flag. Any exception gives
    ''' False.
    ''' </summary>
    Private Function checkForConfig() As Boolean
        Try
            ' Each of the 24 bucket and q pairs makes four direct comparisons plus four queue
            ' comparisons, which is at most 192 checks before returning False.
            For Bucket As Integer = 0 To 7
                For q As Integer = 0 To 2
                    If LimitUniNow(q, Bucket) <> LimitUniVal(q, Bucket) Then Return True
                    If LimitMultiNow(q, Bucket) <> LimitMultiVal(q, Bucket) Then Return True
                    If LimitBroadNow(q, Bucket) <> LimitBroadVal(q, Bucket) Then Return True
                    If InRateLimitNow(q, Bucket) <> InRateLimitVal(q, Bucket) Then Return True

                    For s As Integer = 0 To 3
                        If LimitQueueNow(q, s, Bucket) <> LimitQueueVal(q, s, Bucket) Then Return True
                    Next
                Next
            Next
            Return False

        Catch ex As Exception
            Return False
        End Try

    End Function

    Private Sub ChkEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The tag is read late-bound from the sender. A control with no tag raises no help change.
        Dim tag As String = sender.tag
        If Not tag Is Nothing Then
            RaiseEvent OnHelpDescriptionChange(tag)
        End If
    End Sub

    Private Sub CboEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Works like ChkEnter for combo boxes. Only a non-Nothing tag updates the help text.
        Dim tag As String = sender.tag
        If Not tag Is Nothing Then
            RaiseEvent OnHelpDescriptionChange(tag)
        End If
    End Sub

    '===============================================================================
    Private Sub CellLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' An empty string clears the help description shown by the host.
        RaiseEvent OnHelpDescriptionChange("")
    End Sub

    '===============================================================================
    Private Sub lblEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim msg As String

        Dim lbl As System.Windows.Forms.Label = CType(sender, Label)
        ' TabIndex Mod 4 gives 0 to 3, for example TabIndex 6 gives 2. The number is appended
        ' directly to the end of the message.
        Dim colIndex As Integer = lbl.TabIndex Mod 4

        msg = "Select the frame types to which the input rate limit setting above will apply " & colIndex
        RaiseEvent OnHelpDescriptionChange(msg)
    End Sub

    '===============================================================================
    Private Sub Title_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInLimit.MouseEnter, lblPriQueue.MouseEnter, lblFrameType.MouseEnter
        Dim msg As String
        Dim lbl As System.Windows.Forms.Label = CType(sender, Label)

        ' Chooses the message by object identity. lblInLimit, and any other sender, falls through
        ' to the rate limit text.
        If sender Is lblPriQueue Then
            msg = "Each Frame Bucket must specify the set of priority queues that the selected input rate limit setting will be applied to"
        ElseIf sender Is lblFrameType Then
            msg = "Each Frame Bucket must specify the set of frame types that the selected input rate limit setting will be applied to"
        Else
            msg = "Each Frame Bucket may have a rate limit imposed on Ethernet frames ingressing the selected Ethernet port"
        End If

        RaiseEvent OnHelpDescriptionChange(msg)

    End Sub

    '===============================================================================
    Private Sub Title_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInLimit.MouseLeave, lblPriQueue.MouseLeave, lblFrameType.MouseLeave
        ' Leaving any of the three title labels clears the help text.
        RaiseEvent OnHelpDescriptionChange("")
    End Sub

#Region " Public Variable Declarations here"
#Region " Public Constant Declarations here"
#End Region
#Region " Public Member Variable Declarations here"
#End Region
#End Region

#Region " Public Event Declarations here"
    ' repeated on another piece of this class: Public Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    ' repeated on another piece of this class: Public Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError
#End Region

End Class
