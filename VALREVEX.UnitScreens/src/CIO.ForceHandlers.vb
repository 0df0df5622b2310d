' Greys or clears whole rows of circuit fields on the CIO unit screen when a per-circuit force
' combo changes, and swaps the ActualBC96 field for the AIS field depending on the value it shows.
' Two shared handlers serve sixteen input-side and sixteen output-side combos. Each handler reads
' the tag of the combo's selected text, turns a tag of 1 into a disable flag, and uses the combo's
' valrevexDpArrayIndex to pick which numbered row receives that flag. The third handler parses
' ActualBC96's text and toggles visibility between it and AIS. All three return at once while Unit
' is Nothing, and the input-side and output-side rows are set independently of each other.
Imports Microsoft.VisualBasic
Imports System.Windows.Forms
Imports valrevexComponents.CommonConstants
Imports valrevexComponents.DispDefs
Imports valrevexComponents
Imports valrevexComponents.Gdi

''' <summary>
''' Class CIO.
''' </summary>
Partial Public Class CIO : Inherits UnitBaseControl

    ''' <summary>
    ''' Handles all sixteen CctForce combos. The row is chosen by each combo's valrevexDpArrayIndex, not
    ''' by its name. A new or renamed combo needs its index set and its TextChanged added to this
    ''' list.
    ''' </summary>
    Private Sub CctForce_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CctForce1.TextChanged, CctForce10.TextChanged, CctForce11.TextChanged, CctForce12.TextChanged, CctForce13.TextChanged, CctForce14.TextChanged, CctForce15.TextChanged, CctForce16.TextChanged, CctForce2.TextChanged, CctForce3.TextChanged, CctForce4.TextChanged, CctForce5.TextChanged, CctForce6.TextChanged, CctForce7.TextChanged, CctForce8.TextChanged, CctForce9.TextChanged
        ' The cast, the ValueTag lookup and every property set run inside this Try, so an
        ' exception stops the handler where it occurs and is dropped.
        Try
            ' Without a bound Unit the handler returns before reading the combo, so a change made
            ' while Unit is Nothing leaves every row as it was, and these handlers do not re-apply
            ' it later.
            If Unit Is Nothing Then Exit Sub

            ' A sender that is not a valrevexComboBox throws here. The empty Catch below swallows the
            ' error, so no field is greyed.
            Dim f As valrevexComboBox = CType(sender, valrevexComboBox)

            ' A disabled combo or one with empty text is ignored, so clearing a combo's text does
            ' not un-grey its row; only a non-empty selection whose tag is not 1 clears it.
            If Not f.Enabled OrElse f.Text = "" Then Exit Sub

            'Is the select value 1?
            Dim disableRow As Boolean = (f.ValueTag(f.Text) = 1)

            ' disableRow is True only when the tag of the selected text equals 1, and any other tag clears
            ' the grey. valrevexDpArrayIndex 0 to 15 maps to circuit 1 to 16, and any other index
            ' changes nothing.
            Select Case f.valrevexDpArrayIndex
                ' Each case sets the same six input-side fields of its own circuit from one disableRow, so
                ' the row greys or clears as a whole.
                Case 0
                    '******* line 1
                    ExtInput1.valrevexDisableText = disableRow

                    ' The other five fields of the row take the same flag as ExtInput1, so after
                    ' this case all six agree.
                    CctMode1.valrevexDisableText = disableRow
                    InputStatus1.valrevexDisableText = disableRow
                    CctDelay1.valrevexDisableText = disableRow
                    XmtStatus1.valrevexDisableText = disableRow
                    AlertEnable1.valrevexDisableText = disableRow
                ' Example: a combo whose valrevexDpArrayIndex is 1 and whose selected text has tag
                ' 1 greys all six fields of circuit 2, and a later selection with tag 0 on the
                ' same combo sets all six back to False.
                Case 1
                    '******* line 2
                    ExtInput2.valrevexDisableText = disableRow

                    CctMode2.valrevexDisableText = disableRow
                    InputStatus2.valrevexDisableText = disableRow
                    CctDelay2.valrevexDisableText = disableRow
                    XmtStatus2.valrevexDisableText = disableRow
                    AlertEnable2.valrevexDisableText = disableRow
                Case 2
                    '******* line 3
                    ExtInput3.valrevexDisableText = disableRow

                    CctMode3.valrevexDisableText = disableRow
                    InputStatus3.valrevexDisableText = disableRow
                    CctDelay3.valrevexDisableText = disableRow
                    XmtStatus3.valrevexDisableText = disableRow
                    AlertEnable3.valrevexDisableText = disableRow
                Case 3
                    '******* line 4
                    ExtInput4.valrevexDisableText = disableRow

                    CctMode4.valrevexDisableText = disableRow
                    InputStatus4.valrevexDisableText = disableRow
                    CctDelay4.valrevexDisableText = disableRow
                    XmtStatus4.valrevexDisableText = disableRow
                    AlertEnable4.valrevexDisableText = disableRow
                Case 4
                    '******* line 5
                    ExtInput5.valrevexDisableText = disableRow

                    CctMode5.valrevexDisableText = disableRow
                    InputStatus5.valrevexDisableText = disableRow
                    CctDelay5.valrevexDisableText = disableRow
                    XmtStatus5.valrevexDisableText = disableRow
                    AlertEnable5.valrevexDisableText = disableRow
                Case 5
                    '******* line 6
                    ExtInput6.valrevexDisableText = disableRow

                    CctMode6.valrevexDisableText = disableRow
                    InputStatus6.valrevexDisableText = disableRow
                    CctDelay6.valrevexDisableText = disableRow
                    XmtStatus6.valrevexDisableText = disableRow
                    AlertEnable6.valrevexDisableText = disableRow
                Case 6
                    '******* line 7
                    ExtInput7.valrevexDisableText = disableRow

                    CctMode7.valrevexDisableText = disableRow
                    InputStatus7.valrevexDisableText = disableRow
                    CctDelay7.valrevexDisableText = disableRow
                    XmtStatus7.valrevexDisableText = disableRow
                    AlertEnable7.valrevexDisableText = disableRow
                Case 7
                    '******* line 8
                    ExtInput8.valrevexDisableText = disableRow

                    CctMode8.valrevexDisableText = disableRow
                    InputStatus8.valrevexDisableText = disableRow
                    CctDelay8.valrevexDisableText = disableRow
                    XmtStatus8.valrevexDisableText = disableRow
                    AlertEnable8.valrevexDisableText = disableRow
                Case 8
                    '******* line 9
                    ExtInput9.valrevexDisableText = disableRow

                    CctMode9.valrevexDisableText = disableRow
                    InputStatus9.valrevexDisableText = disableRow
                    CctDelay9.valrevexDisableText = disableRow
                    XmtStatus9.valrevexDisableText = disableRow
                    AlertEnable9.valrevexDisableText = disableRow
                Case 9
                    '******* line 10
                    ExtInput10.valrevexDisableText = disableRow

                    CctMode10.valrevexDisableText = disableRow
                    InputStatus10.valrevexDisableText = disableRow
                    CctDelay10.valrevexDisableText = disableRow
                    XmtStatus10.valrevexDisableText = disableRow
                    AlertEnable10.valrevexDisableText = disableRow
                Case 10
                    '******* line 11
                    ExtInput11.valrevexDisableText = disableRow

                    CctMode11.valrevexDisableText = disableRow
                    InputStatus11.valrevexDisableText = disableRow
                    CctDelay11.valrevexDisableText = disableRow
                    XmtStatus11.valrevexDisableText = disableRow
                    AlertEnable11.valrevexDisableText = disableRow
                Case 11
                    '******* line 12
                    ExtInput12.valrevexDisableText = disableRow

                    CctMode12.valrevexDisableText = disableRow
                    InputStatus12.valrevexDisableText = disableRow
                    CctDelay12.valrevexDisableText = disableRow
                    XmtStatus12.valrevexDisableText = disableRow
                    AlertEnable12.valrevexDisableText = disableRow
                Case 12
                    '******* line 13
                    ExtInput13.valrevexDisableText = disableRow

                    CctMode13.valrevexDisableText = disableRow
                    InputStatus13.valrevexDisableText = disableRow
                    CctDelay13.valrevexDisableText = disableRow
                    XmtStatus13.valrevexDisableText = disableRow
                    AlertEnable13.valrevexDisableText = disableRow
                Case 13
                    '******* line 14
                    ExtInput14.valrevexDisableText = disableRow

                    CctMode14.valrevexDisableText = disableRow
                    InputStatus14.valrevexDisableText = disableRow
                    CctDelay14.valrevexDisableText = disableRow
                    XmtStatus14.valrevexDisableText = disableRow
                    AlertEnable14.valrevexDisableText = disableRow
                Case 14
                    '******* line 15
                    ExtInput15.valrevexDisableText = disableRow

                    CctMode15.valrevexDisableText = disableRow
                    InputStatus15.valrevexDisableText = disableRow
                    CctDelay15.valrevexDisableText = disableRow
                    XmtStatus15.valrevexDisableText = disableRow
                    AlertEnable15.valrevexDisableText = disableRow
                Case 15
                    '******* line 16
                    ExtInput16.valrevexDisableText = disableRow

                    CctMode16.valrevexDisableText = disableRow
                    InputStatus16.valrevexDisableText = disableRow
                    CctDelay16.valrevexDisableText = disableRow
                    XmtStatus16.valrevexDisableText = disableRow
                    AlertEnable16.valrevexDisableText = disableRow
            End Select

        Catch ex As Exception


        End Try
    End Sub

    ''' <summary>
    ''' Handles the sixteen CctForceOut combos in the same way as CctForce_TextChanged, but greys or
    ''' clears the five output-side fields of a circuit instead of the six input-side ones. The row
    ''' again follows valrevexDpArrayIndex 0 to 15 for circuit 1 to 16, not the combo's name, so a
    ''' new or renamed combo needs that index set and its TextChanged added to this Handles list.
    ''' </summary>
    Private Sub CctForceOut_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CctForceOut1.TextChanged, CctForceOut10.TextChanged, CctForceOut11.TextChanged, CctForceOut12.TextChanged, CctForceOut13.TextChanged, CctForceOut14.TextChanged, CctForceOut15.TextChanged, CctForceOut16.TextChanged, CctForceOut2.TextChanged, CctForceOut3.TextChanged, CctForceOut4.TextChanged, CctForceOut5.TextChanged, CctForceOut6.TextChanged, CctForceOut7.TextChanged, CctForceOut8.TextChanged, CctForceOut9.TextChanged
        ' Any exception from here on, including a failed cast, is caught and dropped without being
        ' reported, unlike ActualBC96_ValueChanged, which passes its errors to TransferError.
        Try
            ' Returns before touching any field while Unit is Nothing, matching the input-side
            ' handler.
            If Unit Is Nothing Then Exit Sub

            ' The sender must be a valrevexComboBox; any other sender throws here and the handler
            ' ends with no field changed.
            Dim f As valrevexComboBox = CType(sender, valrevexComboBox)

            ' Skipping disabled combos and empty text means an output row keeps whatever grey
            ' state it last had until a non-empty selection is made on an enabled combo.
            If Not f.Enabled OrElse f.Text = "" Then Exit Sub

            'Is the select value 1?
            Dim disableRow As Boolean = (f.ValueTag(f.Text) = 1)

            ' The flag computed above is True only for a tag of 1, and any other tag clears the
            ' grey. Indexes outside 0 to 15 match no Case, so such a combo changes nothing.
            Select Case f.valrevexDpArrayIndex
                ' Output and input rows are independent: greying circuit 1 here leaves ExtInput1
                ' and the other input fields of circuit 1 as CctForce_TextChanged last set them.
                Case 0
                    '******* line 1
                    OutputStatus1.valrevexDisableText = disableRow

                    ' The remaining fields of the row take the same flag as OutputStatus1, so all
                    ' five grey states of the circuit agree after this case runs.
                    CctFailMode1.valrevexDisableText = disableRow
                    CctModeOut1.valrevexDisableText = disableRow
                    CctDelayOut1.valrevexDisableText = disableRow
                    RcvStatus1.valrevexDisableText = disableRow 'Always last input on
                ' Example: a combo with valrevexDpArrayIndex 1 and a selected text tagged 1 greys
                ' OutputStatus2, CctFailMode2, CctModeOut2, CctDelayOut2 and RcvStatus2; a
                ' selection tagged 2 clears all five.
                Case 1
                    '******* line 2
                    OutputStatus2.valrevexDisableText = disableRow

                    CctFailMode2.valrevexDisableText = disableRow
                    CctModeOut2.valrevexDisableText = disableRow
                    CctDelayOut2.valrevexDisableText = disableRow
                    RcvStatus2.valrevexDisableText = disableRow 'Always last input on
                Case 2
                    '******* line 3
                    OutputStatus3.valrevexDisableText = disableRow

                    CctFailMode3.valrevexDisableText = disableRow
                    CctModeOut3.valrevexDisableText = disableRow
                    CctDelayOut3.valrevexDisableText = disableRow
                    RcvStatus3.valrevexDisableText = disableRow 'Always last input on
                Case 3
                    '******* line 4
                    OutputStatus4.valrevexDisableText = disableRow

                    CctFailMode4.valrevexDisableText = disableRow
                    CctModeOut4.valrevexDisableText = disableRow
                    CctDelayOut4.valrevexDisableText = disableRow
                    RcvStatus4.valrevexDisableText = disableRow 'Always last input on
                Case 4
                    '******* line 5
                    OutputStatus5.valrevexDisableText = disableRow

                    CctFailMode5.valrevexDisableText = disableRow
                    CctModeOut5.valrevexDisableText = disableRow
                    CctDelayOut5.valrevexDisableText = disableRow
                    RcvStatus5.valrevexDisableText = disableRow 'Always last input on
                Case 5
                    '******* line 6
                    OutputStatus6.valrevexDisableText = disableRow

                    CctFailMode6.valrevexDisableText = disableRow
                    CctModeOut6.valrevexDisableText = disableRow
                    CctDelayOut6.valrevexDisableText = disableRow
                    RcvStatus6.valrevexDisableText = disableRow 'Always last input on
                Case 6
                    '******* line 7
                    OutputStatus7.valrevexDisableText = disableRow

                    CctFailMode7.valrevexDisableText = disableRow
                    CctModeOut7.valrevexDisableText = disableRow
                    CctDelayOut7.valrevexDisableText = disableRow
                    RcvStatus7.valrevexDisableText = disableRow 'Always last input on
                Case 7
                    '******* line 8
                    OutputStatus8.valrevexDisableText = disableRow

                    CctFailMode8.valrevexDisableText = disableRow
                    CctModeOut8.valrevexDisableText = disableRow
                    CctDelayOut8.valrevexDisableText = disableRow
                    RcvStatus8.valrevexDisableText = disableRow 'Always last input on
                Case 8
                    '******* line 9
                    OutputStatus9.valrevexDisableText = disableRow

                    CctFailMode9.valrevexDisableText = disableRow
                    CctModeOut9.valrevexDisableText = disableRow
                    CctDelayOut9.valrevexDisableText = disableRow
                    RcvStatus9.valrevexDisableText = disableRow 'Always last input on
                Case 9
                    '******* line 10
                    OutputStatus10.valrevexDisableText = disableRow

                    CctFailMode10.valrevexDisableText = disableRow
                    CctModeOut10.valrevexDisableText = disableRow
                    CctDelayOut10.valrevexDisableText = disableRow
                    RcvStatus10.valrevexDisableText = disableRow 'Always last input on
                Case 10
                    '******* line 11
                    OutputStatus11.valrevexDisableText = disableRow

                    CctFailMode11.valrevexDisableText = disableRow
                    CctModeOut11.valrevexDisableText = disableRow
                    CctDelayOut11.valrevexDisableText = disableRow
                    RcvStatus11.valrevexDisableText = disableRow 'Always last input on
                Case 11
                    '******* line 12
                    OutputStatus12.valrevexDisableText = disableRow

                    CctFailMode12.valrevexDisableText = disableRow
                    CctModeOut12.valrevexDisableText = disableRow
                    CctDelayOut12.valrevexDisableText = disableRow
                    RcvStatus12.valrevexDisableText = disableRow 'Always last input on
                Case 12
                    '******* line 13
                    OutputStatus13.valrevexDisableText = disableRow

                    CctFailMode13.valrevexDisableText = disableRow
                    CctModeOut13.valrevexDisableText = disableRow
                    CctDelayOut13.valrevexDisableText = disableRow
                    RcvStatus13.valrevexDisableText = disableRow 'Always last input on
                Case 13
                    '******* line 14
                    OutputStatus14.valrevexDisableText = disableRow

                    CctFailMode14.valrevexDisableText = disableRow
                    CctModeOut14.valrevexDisableText = disableRow
                    CctDelayOut14.valrevexDisableText = disableRow
                    RcvStatus14.valrevexDisableText = disableRow 'Always last input on
                Case 14
                    '******* line 15
                    OutputStatus15.valrevexDisableText = disableRow

                    CctFailMode15.valrevexDisableText = disableRow
                    CctModeOut15.valrevexDisableText = disableRow
                    CctDelayOut15.valrevexDisableText = disableRow
                    RcvStatus15.valrevexDisableText = disableRow 'Always last input on
                ' Index 15 is the highest one handled and covers the output fields of circuit 16.
                Case 15
                    '******* line 16
                    OutputStatus16.valrevexDisableText = disableRow

                    CctFailMode16.valrevexDisableText = disableRow
                    CctModeOut16.valrevexDisableText = disableRow
                    CctDelayOut16.valrevexDisableText = disableRow
                    RcvStatus16.valrevexDisableText = disableRow 'Always last input on
            End Select

        Catch ex As Exception


        End Try
    End Sub

    ''' <summary>
    ''' Shows AIS in place of ActualBC96 when ActualBC96's text converts to &amp;H1000. It shows
    ''' ActualBC96 and hides AIS for any other number, for an empty text or for a lone minus sign.
    ''' Despite its name, it is wired to ActualBC96's TextChanged event.
    ''' </summary>
    Private Sub ActualBC96_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActualBC96.TextChanged
        '**** The Value sent to call this sub is always an integer ****
        Try

            ' With no bound Unit, neither field's visibility is changed.
            If Unit Is Nothing Then Exit Sub

            ' When ActualBC96 is disabled, both visibilities stay exactly as a previous call left
            ' them.
            If ActualBC96.Enabled Then
                ' A field marked with valrevexDisableText is also left alone, so its visibility is
                ' not changed while it is greyed.
                If ActualBC96.valrevexDisableText = False Then
                    ' *** not a disabled field - and we can check value ***
                    If ActualBC96.Text = "" OrElse ActualBC96.Text = "-" Then
                        ' *** No device is a non output module or a CDM-6 ***

                        ' *** We can hide the AIS field ***
                        ActualBC96.Visible = True
                        ' Empty text and "-" are tested before the CInt below, so these two values
                        ' never reach the conversion and cannot throw there.
                        AIS.Visible = False

                    ElseIf CInt(ActualBC96.Text) = &H1000 Then
                        '*** device can be an input or the whole control 
                        ActualBC96.Visible = False
                        ' Example: text "4096" converts to 4096, which equals &H1000, so
                        ' ActualBC96 hides and AIS shows. This handler never reads Visible, so a
                        ' hidden ActualBC96 reappears only when its text changes again to
                        ' something other than &H1000.
                        AIS.Visible = True
                    Else
                        ' *** We can hide the AIS field ***
                        ActualBC96.Visible = True
                        ' Any other convertible number, for example "12", lands here. Text that
                        ' CInt cannot convert, such as "abc", throws instead and reaches the Catch
                        ' with both visibilities unchanged.
                        AIS.Visible = False
                    End If
                End If

            End If

        Catch ex As Exception
            ' Unlike the two force handlers, a failure here is passed to TransferError, labelled
            ' with the control's name and this method's name, instead of being dropped.
            TransferError(ex, Me.Name & ".ActualBC96_ValueChanged")
        End Try
    End Sub


End Class
