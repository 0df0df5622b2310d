' Propagates the state of a few source controls to the controls that depend on them on this unit
' screen. Two combo-box handlers, one for input slots and one for output slots, each work out one
' Boolean from the changed combo's own disabled-text flag and its selected value tag. Each then
' copies that Boolean into the disabled-text flag of the controls that share the combo's slot
' number, from 1 to 16. A third handler switches between showing ActualBC96 and AIS according to
' ActualBC96's value. All three do nothing until Unit is set, and they report any exception
' through TransferError, tagged with the control name and the handler name.
Imports ValrevexControls
Imports ValrevexControls.valrevexEnums
Imports valrevexObjects.valrevexObjWeb

Partial Public Class CIO
    Inherits UnitBaseControl

#Region "Event Handlers"
    ''' <summary>
    ''' Has no Handles clause, so it runs only for combo boxes attached with AddHandler; one handler
    ''' serves all sixteen input slots because the slot is read from the sender rather than fixed in
    ''' the handler.
    ''' </summary>
    Private Sub CctForce_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        Try
            ' With no Unit bound there is nothing to reflect, so dependent controls keep whatever
            ' disabled-text state they already have.
            If Unit Is Nothing Then Exit Sub
            ' Every sender must be a valrevexComboBox. Any other sender fails this conversion and
            ' ends up in the Catch below.
            Dim C As valrevexComboBox = sender
            ' A disabled combo changes nothing, so text changes made while it is disabled leave
            ' its slot's controls untouched until a later change arrives with the combo enabled.
            If C.Enabled Then
                ' N starts from the combo's own disabled-text flag, so when the combo itself shows
                ' no text, every dependent control in its slot is set to show none either.
                Dim N As Boolean = C.valrevexDisableText
                ' Only a combo that shows text and has a non-empty selection consults its value
                ' tag; empty text keeps N False, so the slot's controls show their text.
                If Not N AndAlso C.Text <> "" Then
                    ' Worked example: a value tag of 0 or 1 gives N True and blanks the slot's
                    ' dependents, while a tag of 2 or more gives N False and shows them.
                    N = C.ValueTag(C.Text) < 2
                End If
                ' valrevexDpArrayIndex is zero-based: index 0 drives the controls numbered 1, and
                ' index 15 drives those numbered 16. Any other index changes nothing.
                Select Case C.valrevexDpArrayIndex
                    Case 0
                        ' Each of the sixteen cases sets the same five controls of its own slot to
                        ' N, so adding a control to a slot means adding it to every case.
                        ExtInput1.valrevexDisableText = N
                        CctMode1.valrevexDisableText = N
                        InputStatus1.valrevexDisableText = N
                        CctDelay1.valrevexDisableText = N
                        XmtStatus1.valrevexDisableText = N
                        ' The slot's AlertEnable control is not set directly but is passed with N
                        ' to UpdateAlertEnableView, which the output handler below does not call.
                        UpdateAlertEnableView(N, AlertEnable1)
                    Case 1
                        ExtInput2.valrevexDisableText = N
                        CctMode2.valrevexDisableText = N
                        InputStatus2.valrevexDisableText = N
                        CctDelay2.valrevexDisableText = N
                        XmtStatus2.valrevexDisableText = N
                        UpdateAlertEnableView(N, AlertEnable2)
                    Case 2
                        ExtInput3.valrevexDisableText = N
                        CctMode3.valrevexDisableText = N
                        InputStatus3.valrevexDisableText = N
                        CctDelay3.valrevexDisableText = N
                        XmtStatus3.valrevexDisableText = N
                        UpdateAlertEnableView(N, AlertEnable3)
                    Case 3
                        ExtInput4.valrevexDisableText = N
                        CctMode4.valrevexDisableText = N
                        InputStatus4.valrevexDisableText = N
                        CctDelay4.valrevexDisableText = N
                        XmtStatus4.valrevexDisableText = N
                        UpdateAlertEnableView(N, AlertEnable4)
                    Case 4
                        ExtInput5.valrevexDisableText = N
                        CctMode5.valrevexDisableText = N
                        InputStatus5.valrevexDisableText = N
                        CctDelay5.valrevexDisableText = N
                        XmtStatus5.valrevexDisableText = N
                        UpdateAlertEnableView(N, AlertEnable5)
                    Case 5
                        ExtInput6.valrevexDisableText = N
                        CctMode6.valrevexDisableText = N
                        InputStatus6.valrevexDisableText = N
                        CctDelay6.valrevexDisableText = N
                        XmtStatus6.valrevexDisableText = N
                        UpdateAlertEnableView(N, AlertEnable6)
                    Case 6
                        ExtInput7.valrevexDisableText = N
                        CctMode7.valrevexDisableText = N
                        InputStatus7.valrevexDisableText = N
                        CctDelay7.valrevexDisableText = N
                        XmtStatus7.valrevexDisableText = N
                        UpdateAlertEnableView(N, AlertEnable7)
                    Case 7
                        ExtInput8.valrevexDisableText = N
                        CctMode8.valrevexDisableText = N
                        InputStatus8.valrevexDisableText = N
                        CctDelay8.valrevexDisableText = N
                        XmtStatus8.valrevexDisableText = N
                        UpdateAlertEnableView(N, AlertEnable8)
                    Case 8
                        ExtInput9.valrevexDisableText = N
                        CctMode9.valrevexDisableText = N
                        InputStatus9.valrevexDisableText = N
                        CctDelay9.valrevexDisableText = N
                        XmtStatus9.valrevexDisableText = N
                        UpdateAlertEnableView(N, AlertEnable9)
                    Case 9
                        ExtInput10.valrevexDisableText = N
                        CctMode10.valrevexDisableText = N
                        InputStatus10.valrevexDisableText = N
                        CctDelay10.valrevexDisableText = N
                        XmtStatus10.valrevexDisableText = N
                        UpdateAlertEnableView(N, AlertEnable10)
                    Case 10
                        ExtInput11.valrevexDisableText = N
                        CctMode11.valrevexDisableText = N
                        InputStatus11.valrevexDisableText = N
                        CctDelay11.valrevexDisableText = N
                        XmtStatus11.valrevexDisableText = N
                        UpdateAlertEnableView(N, AlertEnable11)
                    Case 11
                        ExtInput12.valrevexDisableText = N
                        CctMode12.valrevexDisableText = N
                        InputStatus12.valrevexDisableText = N
                        CctDelay12.valrevexDisableText = N
                        XmtStatus12.valrevexDisableText = N
                        UpdateAlertEnableView(N, AlertEnable12)
                    Case 12
                        ExtInput13.valrevexDisableText = N
                        CctMode13.valrevexDisableText = N
                        InputStatus13.valrevexDisableText = N
                        CctDelay13.valrevexDisableText = N
                        XmtStatus13.valrevexDisableText = N
                        UpdateAlertEnableView(N, AlertEnable13)
                    Case 13
                        ExtInput14.valrevexDisableText = N
                        CctMode14.valrevexDisableText = N
                        InputStatus14.valrevexDisableText = N
                        CctDelay14.valrevexDisableText = N
                        XmtStatus14.valrevexDisableText = N
                        UpdateAlertEnableView(N, AlertEnable14)
                    Case 14
                        ExtInput15.valrevexDisableText = N
                        CctMode15.valrevexDisableText = N
                        InputStatus15.valrevexDisableText = N
                        CctDelay15.valrevexDisableText = N
                        XmtStatus15.valrevexDisableText = N
                        UpdateAlertEnableView(N, AlertEnable15)
                    Case 15
                        ExtInput16.valrevexDisableText = N
                        CctMode16.valrevexDisableText = N
                        InputStatus16.valrevexDisableText = N
                        CctDelay16.valrevexDisableText = N
                        XmtStatus16.valrevexDisableText = N
                        UpdateAlertEnableView(N, AlertEnable16)
                End Select
            End If
        Catch ex As Exception
            ' The handler name is appended to the control's Name so the report shows which screen
            ' instance and which handler failed; the exception is not rethrown, so a failure
            ' partway through a case leaves that slot's not-yet-assigned controls as they were.
            TransferError(ex, Name & ".CctForce_TextChanged")
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors CctForce_TextChanged for the output side of each slot: the same derivation of N from
    ''' the sender and the same slot mapping from valrevexDpArrayIndex, but a different set of
    ''' dependent controls and no alert-enable update.
    ''' </summary>
    Private Sub CctForceOut_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        Try
            If Unit Is Nothing Then Exit Sub
            Dim C As valrevexComboBox = sender
            If C.Enabled Then
                ' As on the input side, a combo whose own text is disabled forces N True and
                ' blanks its slot's output controls without looking at the selection.
                Dim N As Boolean = C.valrevexDisableText
                If Not N AndAlso C.Text <> "" Then
                    ' Same threshold as the input handler: a value tag below 2 makes N True.
                    N = C.ValueTag(C.Text) < 2
                End If
                Select Case C.valrevexDpArrayIndex
                    Case 0
                        ' OutputStatus is blanked only when N is True and the slot's CctForceOut
                        ' control is visible; if that control is hidden, OutputStatus keeps
                        ' showing text. Example: N True with CctForceOut1 hidden sets
                        ' OutputStatus1 to False but CctFailMode1 to True.
                        OutputStatus1.valrevexDisableText = N AndAlso CctForceOut1.Visible
                        ' The remaining four controls of each slot take N unchanged, whatever the
                        ' visibility of the slot's CctForceOut control.
                        CctFailMode1.valrevexDisableText = N
                        CctModeOut1.valrevexDisableText = N
                        CctDelayOut1.valrevexDisableText = N
                        RcvStatus1.valrevexDisableText = N
                    Case 1
                        OutputStatus2.valrevexDisableText = N AndAlso CctForceOut2.Visible
                        CctFailMode2.valrevexDisableText = N
                        CctModeOut2.valrevexDisableText = N
                        CctDelayOut2.valrevexDisableText = N
                        RcvStatus2.valrevexDisableText = N
                    Case 2
                        OutputStatus3.valrevexDisableText = N AndAlso CctForceOut3.Visible
                        CctFailMode3.valrevexDisableText = N
                        CctModeOut3.valrevexDisableText = N
                        CctDelayOut3.valrevexDisableText = N
                        RcvStatus3.valrevexDisableText = N
                    Case 3
                        OutputStatus4.valrevexDisableText = N AndAlso CctForceOut4.Visible
                        CctFailMode4.valrevexDisableText = N
                        CctModeOut4.valrevexDisableText = N
                        CctDelayOut4.valrevexDisableText = N
                        RcvStatus4.valrevexDisableText = N
                    Case 4
                        OutputStatus5.valrevexDisableText = N AndAlso CctForceOut5.Visible
                        CctFailMode5.valrevexDisableText = N
                        CctModeOut5.valrevexDisableText = N
                        CctDelayOut5.valrevexDisableText = N
                        RcvStatus5.valrevexDisableText = N
                    Case 5
                        OutputStatus6.valrevexDisableText = N AndAlso CctForceOut6.Visible
                        CctFailMode6.valrevexDisableText = N
                        CctModeOut6.valrevexDisableText = N
                        CctDelayOut6.valrevexDisableText = N
                        RcvStatus6.valrevexDisableText = N
                    Case 6
                        OutputStatus7.valrevexDisableText = N AndAlso CctForceOut7.Visible
                        CctFailMode7.valrevexDisableText = N
                        CctModeOut7.valrevexDisableText = N
                        CctDelayOut7.valrevexDisableText = N
                        RcvStatus7.valrevexDisableText = N
                    Case 7
                        OutputStatus8.valrevexDisableText = N AndAlso CctForceOut8.Visible
                        CctFailMode8.valrevexDisableText = N
                        CctModeOut8.valrevexDisableText = N
                        CctDelayOut8.valrevexDisableText = N
                        RcvStatus8.valrevexDisableText = N
                    Case 8
                        OutputStatus9.valrevexDisableText = N AndAlso CctForceOut9.Visible
                        CctFailMode9.valrevexDisableText = N
                        CctModeOut9.valrevexDisableText = N
                        CctDelayOut9.valrevexDisableText = N
                        RcvStatus9.valrevexDisableText = N
                    Case 9
                        OutputStatus10.valrevexDisableText = N AndAlso CctForceOut10.Visible
                        CctFailMode10.valrevexDisableText = N
                        CctModeOut10.valrevexDisableText = N
                        CctDelayOut10.valrevexDisableText = N
                        RcvStatus10.valrevexDisableText = N
                    Case 10
                        OutputStatus11.valrevexDisableText = N AndAlso CctForceOut11.Visible
                        CctFailMode11.valrevexDisableText = N
                        CctModeOut11.valrevexDisableText = N
                        CctDelayOut11.valrevexDisableText = N
                        RcvStatus11.valrevexDisableText = N
                    Case 11
                        OutputStatus12.valrevexDisableText = N AndAlso CctForceOut12.Visible
                        CctFailMode12.valrevexDisableText = N
                        CctModeOut12.valrevexDisableText = N
                        CctDelayOut12.valrevexDisableText = N
                        RcvStatus12.valrevexDisableText = N
                    Case 12
                        OutputStatus13.valrevexDisableText = N AndAlso CctForceOut13.Visible
                        CctFailMode13.valrevexDisableText = N
                        CctModeOut13.valrevexDisableText = N
                        CctDelayOut13.valrevexDisableText = N
                        RcvStatus13.valrevexDisableText = N
                    Case 13
                        OutputStatus14.valrevexDisableText = N AndAlso CctForceOut14.Visible
                        CctFailMode14.valrevexDisableText = N
                        CctModeOut14.valrevexDisableText = N
                        CctDelayOut14.valrevexDisableText = N
                        RcvStatus14.valrevexDisableText = N
                    Case 14
                        OutputStatus15.valrevexDisableText = N AndAlso CctForceOut15.Visible
                        CctFailMode15.valrevexDisableText = N
                        CctModeOut15.valrevexDisableText = N
                        CctDelayOut15.valrevexDisableText = N
                        RcvStatus15.valrevexDisableText = N
                    Case 15
                        OutputStatus16.valrevexDisableText = N AndAlso CctForceOut16.Visible
                        CctFailMode16.valrevexDisableText = N
                        CctModeOut16.valrevexDisableText = N
                        CctDelayOut16.valrevexDisableText = N
                        RcvStatus16.valrevexDisableText = N
                End Select
            End If
        Catch ex As Exception
            ' Reported under this handler's own name so input-side and output-side failures can be
            ' told apart.
            TransferError(ex, Name & ".CctForceOut_TextChanged")
        End Try
    End Sub
    ''' <summary>
    ''' Never uses its sender and always reads ActualBC96 directly, so attaching it to another
    ''' control still toggles ActualBC96 and AIS.
    ''' </summary>
    Private Sub ActualBC96_ValueChanged(sender As Object, e As EventArgs)
        Try
            ' Same guard as the combo handlers: without a Unit neither control's visibility
            ' changes.
            If Unit Is Nothing Then Exit Sub
            ' Only Enabled gates the update, not Visible, so a hidden ActualBC96 still receives
            ' value changes and can reappear once its value moves off 4096.
            If ActualBC96.Enabled Then
                ' Disabled text, empty text and a lone dash are checked first so they never reach
                ' CInt; in those cases ActualBC96 is shown and AIS hidden.
                If ActualBC96.valrevexDisableText OrElse ActualBC96.Text = "" OrElse ActualBC96.Text = "-" Then
                    ActualBC96.Visible = True
                    AIS.Visible = False
                Else
                    ' Text that does not convert to an integer makes CInt throw before any
                    ' visibility is set, so both controls keep their previous visibility and the
                    ' error goes to TransferError. Worked example: text 4096 hides ActualBC96 and
                    ' shows AIS, while text 4095 shows ActualBC96 and hides AIS.
                    If CInt(ActualBC96.Text) = 4096 Then
                        ' ActualBC96 and AIS are always set as a pair with opposite visibility, so
                        ' exactly one of the two is shown after any branch completes.
                        ActualBC96.Visible = False
                        AIS.Visible = True
                    Else
                        ActualBC96.Visible = True
                        AIS.Visible = False
                    End If
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".ActualBC96_ValueChanged")
        End Try
    End Sub
#End Region
End Class
