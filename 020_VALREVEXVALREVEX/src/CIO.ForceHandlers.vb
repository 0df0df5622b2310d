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
        Try
            ' With no Unit bound, the handler returns and every field is left as it is.
            If Unit Is Nothing Then Exit Sub

            ' A sender that is not a valrevexComboBox throws here. The empty Catch below swallows the
            ' error, so no field is greyed.
            Dim f As valrevexComboBox = CType(sender, valrevexComboBox)

            ' A disabled or empty combo returns before ValueTag is read. Clearing the text
            ' therefore does not re-enable the related fields; they keep their last greyed state.
            If Not f.Enabled OrElse f.Text = "" Then Exit Sub

            'Is the select value 1?
            Dim bB As Boolean = (f.ValueTag(f.Text) = 1)

            ' bB is True only when the tag of the selected text equals 1, and any other tag clears
            ' the grey. valrevexDpArrayIndex 0 to 15 maps to circuit 1 to 16, and any other index
            ' changes nothing.
            Select Case f.valrevexDpArrayIndex
                ' Each case sets the same six input-side fields of its own circuit from one bB, so
                ' the row greys or clears as a whole.
                Case 0
                    '******* line 1
                    ExtInput1.valrevexDisableText = bB

                    CctMode1.valrevexDisableText = bB
                    InputStatus1.valrevexDisableText = bB
                    CctDelay1.valrevexDisableText = bB
                    XmtStatus1.valrevexDisableText = bB
                    AlertEnable1.valrevexDisableText = bB
                Case 1
                    '******* line 2
                    ExtInput2.valrevexDisableText = bB

                    CctMode2.valrevexDisableText = bB
                    InputStatus2.valrevexDisableText = bB
                    CctDelay2.valrevexDisableText = bB
                    XmtStatus2.valrevexDisableText = bB
                    AlertEnable2.valrevexDisableText = bB
                Case 2
                    '******* line 3
                    ExtInput3.valrevexDisableText = bB

                    CctMode3.valrevexDisableText = bB
                    InputStatus3.valrevexDisableText = bB
                    CctDelay3.valrevexDisableText = bB
                    XmtStatus3.valrevexDisableText = bB
                    AlertEnable3.valrevexDisableText = bB
                Case 3
                    '******* line 4
                    ExtInput4.valrevexDisableText = bB

                    CctMode4.valrevexDisableText = bB
                    InputStatus4.valrevexDisableText = bB
                    CctDelay4.valrevexDisableText = bB
                    XmtStatus4.valrevexDisableText = bB
                    AlertEnable4.valrevexDisableText = bB
                Case 4
                    '******* line 5
                    ExtInput5.valrevexDisableText = bB

                    CctMode5.valrevexDisableText = bB
                    InputStatus5.valrevexDisableText = bB
                    CctDelay5.valrevexDisableText = bB
                    XmtStatus5.valrevexDisableText = bB
                    AlertEnable5.valrevexDisableText = bB
                Case 5
                    '******* line 6
                    ExtInput6.valrevexDisableText = bB

                    CctMode6.valrevexDisableText = bB
                    InputStatus6.valrevexDisableText = bB
                    CctDelay6.valrevexDisableText = bB
                    XmtStatus6.valrevexDisableText = bB
                    AlertEnable6.valrevexDisableText = bB
                Case 6
                    '******* line 7
                    ExtInput7.valrevexDisableText = bB

                    CctMode7.valrevexDisableText = bB
                    InputStatus7.valrevexDisableText = bB
                    CctDelay7.valrevexDisableText = bB
                    XmtStatus7.valrevexDisableText = bB
                    AlertEnable7.valrevexDisableText = bB
                Case 7
                    '******* line 8
                    ExtInput8.valrevexDisableText = bB

                    CctMode8.valrevexDisableText = bB
                    InputStatus8.valrevexDisableText = bB
                    CctDelay8.valrevexDisableText = bB
                    XmtStatus8.valrevexDisableText = bB
                    AlertEnable8.valrevexDisableText = bB
                Case 8
                    '******* line 9
                    ExtInput9.valrevexDisableText = bB

                    CctMode9.valrevexDisableText = bB
                    InputStatus9.valrevexDisableText = bB
                    CctDelay9.valrevexDisableText = bB
                    XmtStatus9.valrevexDisableText = bB
                    AlertEnable9.valrevexDisableText = bB
                Case 9
                    '******* line 10
                    ExtInput10.valrevexDisableText = bB

                    CctMode10.valrevexDisableText = bB
                    InputStatus10.valrevexDisableText = bB
                    CctDelay10.valrevexDisableText = bB
                    XmtStatus10.valrevexDisableText = bB
                    AlertEnable10.valrevexDisableText = bB
                Case 10
                    '******* line 11
                    ExtInput11.valrevexDisableText = bB

                    CctMode11.valrevexDisableText = bB
                    InputStatus11.valrevexDisableText = bB
                    CctDelay11.valrevexDisableText = bB
                    XmtStatus11.valrevexDisableText = bB
                    AlertEnable11.valrevexDisableText = bB
                Case 11
                    '******* line 12
                    ExtInput12.valrevexDisableText = bB

                    CctMode12.valrevexDisableText = bB
                    InputStatus12.valrevexDisableText = bB
                    CctDelay12.valrevexDisableText = bB
                    XmtStatus12.valrevexDisableText = bB
                    AlertEnable12.valrevexDisableText = bB
                Case 12
                    '******* line 13
                    ExtInput13.valrevexDisableText = bB

                    CctMode13.valrevexDisableText = bB
                    InputStatus13.valrevexDisableText = bB
                    CctDelay13.valrevexDisableText = bB
                    XmtStatus13.valrevexDisableText = bB
                    AlertEnable13.valrevexDisableText = bB
                Case 13
                    '******* line 14
                    ExtInput14.valrevexDisableText = bB

                    CctMode14.valrevexDisableText = bB
                    InputStatus14.valrevexDisableText = bB
                    CctDelay14.valrevexDisableText = bB
                    XmtStatus14.valrevexDisableText = bB
                    AlertEnable14.valrevexDisableText = bB
                Case 14
                    '******* line 15
                    ExtInput15.valrevexDisableText = bB

                    CctMode15.valrevexDisableText = bB
                    InputStatus15.valrevexDisableText = bB
                    CctDelay15.valrevexDisableText = bB
                    XmtStatus15.valrevexDisableText = bB
                    AlertEnable15.valrevexDisableText = bB
                Case 15
                    '******* line 16
                    ExtInput16.valrevexDisableText = bB

                    CctMode16.valrevexDisableText = bB
                    InputStatus16.valrevexDisableText = bB
                    CctDelay16.valrevexDisableText = bB
                    XmtStatus16.valrevexDisableText = bB
                    AlertEnable16.valrevexDisableText = bB
            End Select

        Catch ex As Exception


        End Try
    End Sub

    ''' <summary>
    ''' Output counterpart of CctForce_TextChanged, with the same guards, the same index mapping and
    ''' the same silent Catch. It greys the five output-side fields of one circuit.
    ''' </summary>
    Private Sub CctForceOut_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CctForceOut1.TextChanged, CctForceOut10.TextChanged, CctForceOut11.TextChanged, CctForceOut12.TextChanged, CctForceOut13.TextChanged, CctForceOut14.TextChanged, CctForceOut15.TextChanged, CctForceOut16.TextChanged, CctForceOut2.TextChanged, CctForceOut3.TextChanged, CctForceOut4.TextChanged, CctForceOut5.TextChanged, CctForceOut6.TextChanged, CctForceOut7.TextChanged, CctForceOut8.TextChanged, CctForceOut9.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub

            Dim f As valrevexComboBox = CType(sender, valrevexComboBox)

            ' Same early exit as the input handler. A disabled combo or empty text leaves the
            ' row's fields unchanged.
            If Not f.Enabled OrElse f.Text = "" Then Exit Sub

            'Is the select value 1?
            Dim bB As Boolean = (f.ValueTag(f.Text) = 1)

            ' Index 0 to 15 selects circuit 1 to 16. A tag of 1 greys the row, and any other tag
            ' enables it.
            Select Case f.valrevexDpArrayIndex
                Case 0
                    '******* line 1
                    OutputStatus1.valrevexDisableText = bB

                    CctFailMode1.valrevexDisableText = bB
                    CctModeOut1.valrevexDisableText = bB
                    CctDelayOut1.valrevexDisableText = bB
                    RcvStatus1.valrevexDisableText = bB 'Always last input on
                Case 1
                    '******* line 2
                    OutputStatus2.valrevexDisableText = bB

                    CctFailMode2.valrevexDisableText = bB
                    CctModeOut2.valrevexDisableText = bB
                    CctDelayOut2.valrevexDisableText = bB
                    RcvStatus2.valrevexDisableText = bB 'Always last input on
                Case 2
                    '******* line 3
                    OutputStatus3.valrevexDisableText = bB

                    CctFailMode3.valrevexDisableText = bB
                    CctModeOut3.valrevexDisableText = bB
                    CctDelayOut3.valrevexDisableText = bB
                    RcvStatus3.valrevexDisableText = bB 'Always last input on
                Case 3
                    '******* line 4
                    OutputStatus4.valrevexDisableText = bB

                    CctFailMode4.valrevexDisableText = bB
                    CctModeOut4.valrevexDisableText = bB
                    CctDelayOut4.valrevexDisableText = bB
                    RcvStatus4.valrevexDisableText = bB 'Always last input on
                Case 4
                    '******* line 5
                    OutputStatus5.valrevexDisableText = bB

                    CctFailMode5.valrevexDisableText = bB
                    CctModeOut5.valrevexDisableText = bB
                    CctDelayOut5.valrevexDisableText = bB
                    RcvStatus5.valrevexDisableText = bB 'Always last input on
                Case 5
                    '******* line 6
                    OutputStatus6.valrevexDisableText = bB

                    CctFailMode6.valrevexDisableText = bB
                    CctModeOut6.valrevexDisableText = bB
                    CctDelayOut6.valrevexDisableText = bB
                    RcvStatus6.valrevexDisableText = bB 'Always last input on
                Case 6
                    '******* line 7
                    OutputStatus7.valrevexDisableText = bB

                    CctFailMode7.valrevexDisableText = bB
                    CctModeOut7.valrevexDisableText = bB
                    CctDelayOut7.valrevexDisableText = bB
                    RcvStatus7.valrevexDisableText = bB 'Always last input on
                Case 7
                    '******* line 8
                    OutputStatus8.valrevexDisableText = bB

                    CctFailMode8.valrevexDisableText = bB
                    CctModeOut8.valrevexDisableText = bB
                    CctDelayOut8.valrevexDisableText = bB
                    RcvStatus8.valrevexDisableText = bB 'Always last input on
                Case 8
                    '******* line 9
                    OutputStatus9.valrevexDisableText = bB

                    CctFailMode9.valrevexDisableText = bB
                    CctModeOut9.valrevexDisableText = bB
                    CctDelayOut9.valrevexDisableText = bB
                    RcvStatus9.valrevexDisableText = bB 'Always last input on
                Case 9
                    '******* line 10
                    OutputStatus10.valrevexDisableText = bB

                    CctFailMode10.valrevexDisableText = bB
                    CctModeOut10.valrevexDisableText = bB
                    CctDelayOut10.valrevexDisableText = bB
                    RcvStatus10.valrevexDisableText = bB 'Always last input on
                Case 10
                    '******* line 11
                    OutputStatus11.valrevexDisableText = bB

                    CctFailMode11.valrevexDisableText = bB
                    CctModeOut11.valrevexDisableText = bB
                    CctDelayOut11.valrevexDisableText = bB
                    RcvStatus11.valrevexDisableText = bB 'Always last input on
                Case 11
                    '******* line 12
                    OutputStatus12.valrevexDisableText = bB

                    CctFailMode12.valrevexDisableText = bB
                    CctModeOut12.valrevexDisableText = bB
                    CctDelayOut12.valrevexDisableText = bB
                    RcvStatus12.valrevexDisableText = bB 'Always last input on
                Case 12
                    '******* line 13
                    OutputStatus13.valrevexDisableText = bB

                    CctFailMode13.valrevexDisableText = bB
                    CctModeOut13.valrevexDisableText = bB
                    CctDelayOut13.valrevexDisableText = bB
                    RcvStatus13.valrevexDisableText = bB 'Always last input on
                Case 13
                    '******* line 14
                    OutputStatus14.valrevexDisableText = bB

                    CctFailMode14.valrevexDisableText = bB
                    CctModeOut14.valrevexDisableText = bB
                    CctDelayOut14.valrevexDisableText = bB
                    RcvStatus14.valrevexDisableText = bB 'Always last input on
                Case 14
                    '******* line 15
                    OutputStatus15.valrevexDisableText = bB

                    CctFailMode15.valrevexDisableText = bB
                    CctModeOut15.valrevexDisableText = bB
                    CctDelayOut15.valrevexDisableText = bB
                    RcvStatus15.valrevexDisableText = bB 'Always last input on
                Case 15
                    '******* line 16
                    OutputStatus16.valrevexDisableText = bB

                    CctFailMode16.valrevexDisableText = bB
                    CctModeOut16.valrevexDisableText = bB
                    CctDelayOut16.valrevexDisableText = bB
                    RcvStatus16.valrevexDisableText = bB 'Always last input on
            End Select

        Catch ex As Exception


        End Try
    End Sub

    ''' <summary>
    ''' Chooses between showing the reported number and the AIS alarm indicator, based on the value
    ''' in ActualBC96.
    ''' </summary>
    Private Sub ActualBC96_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActualBC96.TextChanged
        '**** The Value sent to call this sub is always an integer ****
        Try

            If Unit Is Nothing Then Exit Sub

            ' The empty and "-" tests must come before CInt, because CInt throws on either. Any
            ' other text that is not a number also throws, goes to TransferError, and leaves both
            ' controls shown or hidden as they were.
            If ActualBC96.Enabled Then
                ' Both this test and Enabled must pass. A disabled or greyed-out field leaves
                ' ActualBC96 and AIS visibility unchanged.
                If ActualBC96.valrevexDisableText = False Then
                    ' *** not a disabled field - and we can check value ***
                    If ActualBC96.Text = "" OrElse ActualBC96.Text = "-" Then
                        ' *** No device is a non output module or a CDM-6 ***

                        ' *** We can hide the AIS field ***
                        ActualBC96.Visible = True
                        ' An empty or "-" value is treated like an ordinary number. The number
                        ' field stays showing and AIS stays hidden.
                        AIS.Visible = False

                    ElseIf CInt(ActualBC96.Text) = &H1000 Then
                        '*** device can be an input or the whole control 
                        ActualBC96.Visible = False
                        ' &H1000 is 4096. Only a reported value of exactly 4096 hides the number
                        ' and shows the AIS indicator in its place.
                        AIS.Visible = True
                    Else
                        ' *** We can hide the AIS field ***
                        ActualBC96.Visible = True
                        ' Visible is not tested above, so a hidden ActualBC96 is shown again here
                        ' as soon as a value other than 4096 arrives.
                        AIS.Visible = False
                    End If
                End If

            End If

        Catch ex As Exception
            ' Failures here are passed to TransferError with the handler name. The two combo
            ' handlers above discard theirs.
            TransferError(ex, Me.Name & ".ActualBC96_ValueChanged")
        End Try
    End Sub


End Class
