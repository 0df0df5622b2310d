Imports ValrevexObjects
Imports Defs

Partial Public Class valrevexTsiStm1a
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    '   Below are the Error Checking mechanisms.  I guess it's 
    'redundant to check the range of the datapoints .. e.g. CbwPort cannot be > 2.
    'But the various data I store here don't check that... so am adding this from
    'the versions.  NOTE: you can always safely look at the dpIndices() collection index to see
    'which point index of the CCP your control was loaded with.

    'now for more clarity sake.

    'TU connection stuff:
    '0=port-X, 1=CBW-A, 2=CBW-B; 21 rows of TU data.

    'HP trib slots per CBW.  Each value 0-3 = points to which TUG-3 starts this slot
    ' each value 128-131 = points to which CBW-A/B slot is used by this slot.

    ' This section handles TU selections on lower-order board whose
    ' "CBW-port" is not selected to be configured.  Thus, grey out
    ' those TUs so user cannot set them.

    ' Temporary for Undo purposes

    ' Collection of Labels for "HP Slot" display

    'Bulk Labels for pop up menu

    ' repeated on another piece of this class: Public Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    ' repeated on another piece of this class: Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    ' repeated on another piece of this class: Public Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    ''' <summary>
    ''' Acts only while an edit is pending. Applied makes the current settings the baseline, lifting
    ''' TU greying and clearing the edited flag. Cancelled and ApplyError drop the newest undo entry.
    ''' </summary>
    Public Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            If m_IsEdited Then
                Select Case Result
                    Case ConfigureResult.Applied
                        Array.Clear(DisableTu, 0, DisableTu.Length)
                        DisableTable = False
                        m_IsEdited = False
                    Case ConfigureResult.Cancelled, ConfigureResult.ApplyError
                        If UndoValuesCollection.Count > 0 Then
                            UndoValuesCollection.Remove(UndoValuesCollection.Count)
                        End If
                        If UndoIndicesCollection.Count > 0 Then
                            UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                        End If
                End Select
            End If
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".ConfigureDone")
        End Try
    End Sub

    ''' <summary>
    ''' Pops the newest values and indices together. Collection is 1-based, so item Count is the
    ''' newest. With no history, both outputs stay Nothing.
    ''' </summary>
    Public Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            Values = Nothing
            ArrayIndices = Nothing

            If UndoValuesCollection.Count > 0 Then
                Values = CType(UndoValuesCollection(UndoValuesCollection.Count), Array)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)
                ArrayIndices = CType(UndoIndicesCollection(UndoIndicesCollection.Count), Array)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                m_IsEdited = False
            End If
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".Undo")
        End Try
    End Sub

    ''' <summary>
    ''' Stores one datapoint value pushed by the host into the Now arrays. The stored indices are
    ''' compared against DatapointIndex - 1. Nothing happens unless the value differs. A change
    ''' redraws, marks the control edited and raises OnValueChange. An ArrayIndex outside an array
    ''' is reported through PassError, not thrown.
    ''' </summary>
    Public Sub SetValue(ByVal DatapointIndex As System.Int16, ByVal ArrayIndex As System.Int16, ByVal Value As Object)
        Dim TugType As Integer
        Dim myCbw As Integer = -1
        Dim SlotNow As Integer
        Dim SlotsVal As Integer

        Try
            ' Cases are tried in order, so if an index field equals a dpIndices entry, the TU case
            ' wins.
            Select Case DatapointIndex - 1
                Case Is = dpIndices(0)
                    myCbw = 0
                Case Is = dpIndices(1)
                    myCbw = 1
                Case Is = dpIndices(2)
                    myCbw = 2
                Case Is = CbwPortIndex
                    If (CbwPortNow(ArrayIndex) <> Value) Then
                        CbwPortNow(ArrayIndex) = Value
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case Is = SlotsAIndex
                    SlotNow = Value
                    If SlotsANow(ArrayIndex) <> SlotNow Then
                        SlotsANow(ArrayIndex) = SlotNow
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case Is = SlotsBIndex
                    SlotsVal = Value
                    If SlotsBNow(ArrayIndex) <> SlotsVal Then
                        SlotsBNow(ArrayIndex) = SlotsVal
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case Is = TugTypeIndex
                    If TugTypeNow <> Value Then
                        TugTypeNow = Value
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
            End Select

            ' All three TU columns share this update path: dpIndices(0) is port X, (1) is CBW-A
            ' and (2) is CBW-B.
            If myCbw >= 0 Then
                TugType = CInt(Value)
                If TuNow(myCbw, ArrayIndex) <> TugType Then
                    TuNow(myCbw, ArrayIndex) = TugType
                    Redraw()
                    m_IsEdited = True
                    RaiseEvent OnValueChange()
                End If
            End If
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".SetValue")
        End Try
    End Sub

    ''' <summary>
    ''' Sets both Now and Val to the empty state. That is 255 for unconnected TUs and clear slots,
    ''' 129 (bit 7 set, shown as Disabled) for ports, and 0 for TUG-3 types (no TUG-3 bit set).
    ''' </summary>
    Public Sub Reset()
        ' Initialize arrays
        Try
            For I As Integer = 0 To 20
                For J As Integer = 0 To 2
                    TuVal(J, I) = 255
                    TuNow(J, I) = 255
                Next J
            Next I

            For I As Integer = 0 To 1
                CbwPortVal(I) = 129
                CbwPortNow(I) = 129
            Next I

            For I As Integer = 0 To 3
                SlotsAVal(I) = 255
                SlotsANow(I) = 255
                SlotsBVal(I) = 255
                SlotsBNow(I) = 255
            Next I

            TugTypeVal = 0
            TugTypeNow = 0

        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".Reset")
        End Try
    End Sub

    ''' <summary>
    ''' Resets only the Val copies and keeps Now. Afterwards any Now entry that differs from these
    ''' defaults is drawn Wheat.
    ''' </summary>
    Public Sub ResetData()
        ' Initialize arrays
        Try
            For I As Integer = 0 To 20
                For J As Integer = 0 To 2
                    TuVal(J, I) = 255
                Next J
            Next I

            For I As Integer = 0 To 1
                CbwPortVal(I) = 129
            Next I

            For I As Integer = 0 To 3
                SlotsAVal(I) = 255
                SlotsBVal(I) = 255
            Next I

            TugTypeVal = 0
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".ResetData")
        End Try
    End Sub

    ''' <summary>
    ''' Repaints every TU button and both bulk displays from the Now arrays. Wheat marks any cell
    ''' whose Now differs from its Val.
    ''' </summary>
    Private Overloads Sub Redraw()
        Dim CbwRow As Integer
        Dim cbw As Integer
        Dim tu As Integer
        Dim weirdflag As String = ""

        Try
            For Each ctrlButton As Control In pnlTsi.Controls
                CbwRow = ctrlButton.TabIndex
                ' TabIndex encodes the cell: cbw = TabIndex \ 21 and tu = TabIndex Mod 21, so 44
                ' is CBW-B (2), TU index 2. TabIndex 63 and above are not TU buttons and are
                ' skipped.
                If CbwRow < 63 Then
                    cbw = CbwRow \ 21
                    tu = CbwRow Mod 21
                    weirdflag = ""

                    ' Displays the TU
                    ctrlButton.Text = displayTU(TuNow(cbw, tu), cbw, tu)

                    If cbw > 0 Then
                        ' Bit 3 set with bit 0 clear narrows the CBW column to 36 pixels and greys
                        ' it. Any other value restores the full 113 pixels.
                        If (CbwPortNow(cbw - 1) And 9) = 8 Then
                            ctrlButton.Width = 36
                            ctrlButton.BackColor = System.Drawing.Color.Silver
                        Else
                            ctrlButton.Width = 113
                            ctrlButton.BackColor = System.Drawing.Color.Gainsboro
                        End If
                    Else
                        ctrlButton.BackColor = System.Drawing.Color.Gainsboro
                    End If

                    ' Changes color to yellow if necessary
                    If TuNow(cbw, tu) <> TuVal(cbw, tu) Then
                        ' Wheat is applied last, so it overrides the base colour even in a
                        ' narrowed column.
                        ctrlButton.BackColor = System.Drawing.Color.Wheat
                    End If
                End If
            Next

            For index As Integer = 0 To 1
                DisplayBulk(index)
            Next index

        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".Redraw")
        End Try

    End Sub

    Private Function displayTU(ByVal TsiData As Integer, ByVal col As Integer, ByVal tu As Integer) As String
        Dim TuAddr As Integer
        Dim mySwap As Integer
        Dim SelCol As Integer

        Dim dispTu As Integer       'used to display the connected TU, or basically which tug3 used for CBW-port TUs.
        Dim result As String = ""

        Dim noSrc As Boolean
        Dim extraHairpin As Boolean
        Dim notHairpin As Boolean

        Try
            ' A CBW column whose port value has bit 0 set shows no TU text at all.
            If col > 0 AndAlso (CbwPortNow(col - 1) And 1) = 1 Then Return result

            TuAddr = 0

            ' Bit 7 set marks a hairpin. Bits 5-6 pick the source column (0 = port X, 1 = CBW-A, 2
            ' = CBW-B) and bits 0-4 give the TU index in that column.
            If (TsiData And 128) Then
                ' hairpin TU (or junk in 0-2 position that "crosses" into HP values)
                mySwap = CInt((TsiData And &H60) / &H20)
                SelCol = -1
                dispTu = TsiData And &H1F
                ' A correct far end must hold this address, pointing back here. For example, CBW-A
                ' (col 1) with TU index 4 gives &H80 + &H20 + 4 = &HA4.
                TuAddr = &H80 + col * &H20 + tu
            Else
                ' Otherwise the low 6 bits pack TU*3 + TUG-3. For example, 10 gives TU index 3 and
                ' TUG-3 index 1, shown as "2,4".
                dispTu = CInt((TsiData) And 63) \ 3     'really TUG-3# div 1-based
                SelCol = CInt((TsiData) And 63) Mod 3   'which TUG-3#
                TuAddr = 0
            End If

            notHairpin = False
            noSrc = False
            extraHairpin = False
            If TsiData = &HFF Then
                result = "-"                    'NOT CONNECTED

                If col > 0 Then
                    If CbwPortNow(col - 1) = 2 Then
                        result = "-*"
                    End If
                End If

            Else    'TU not = 255

                'what do right 2-bits hold ?
                If TsiData And 128 Then
                    If mySwap = 0 Then
                        result = "X,"
                    ElseIf mySwap > 0 And mySwap < 3 Then
                        result = Chr(mySwap + Asc("A") - 1) & ","
                    Else
                        result = "?,"
                    End If

                    ' check for proper connection b/w 2 HP's
                    If mySwap >= 0 And mySwap < 3 And dispTu >= 0 And dispTu < 21 Then
                        ' Cross-checks the far end. A 255 there means the hairpin has no source ("
                        ' #"). Any other value that does not point back here means the far end
                        ' points elsewhere (" ?").
                        If TuNow(mySwap, dispTu) = &HFF Then
                            noSrc = True
                        ElseIf TuNow(mySwap, dispTu) <> TuAddr Then
                            extraHairpin = True
                        End If
                    End If
                ElseIf SelCol < 3 Then      'normal TU if TUG-3 bits are less than 3
                    ' TugTypeNow holds one bit per TUG-3, with bit 0 for TUG-3#1. A TU mapped to a
                    ' TUG-3 whose bit is clear gets the " *" flag.
                    If (TugTypeNow And (2 ^ SelCol)) = 0 Then
                        notHairpin = True   'uh-oh, forgot to set the Config Tug3 bit
                    End If
                    result = (SelCol + 1) & ","
                Else
                    result = "?"            'should NEVER happen; Firmware error if I accidentally get numbers > 3.
                End If

                ' show the 3rd character based on whether TU Values < 128 (normal TU-12) or >=128 (CBW-TU via TUG-3)
                If dispTu < 22 Then     'all normal values
                    ' Display is 1-based. A dispTu above 21 cannot be a TU, so it shows "?".
                    result = result & (dispTu + 1)
                Else
                    result = result & "?"
                End If
            End If

            ' show the hairpin error flags
            If notHairpin Then
                result = result & " *"
            End If
            If noSrc Then
                result = result & " #"
            End If
            If extraHairpin Then
                result = result & " ?"
            End If
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".displayTU")
        End Try

        Return result
    End Function

    ' Displays the components of the Bulk, the CBW and CBWMode 
    ' Shows TU-12 Drop Left/Right... HP pass/passXtra/extract/insert.... 
    ' also shows HP Cbw's and slots...
    Private Sub DisplayBulk(ByVal Cbw As Integer)
        Dim mylabel As Label

        Try
            ' BulkLabels and CbwCombos are 1-based Collections, so CBW 0 is item 1.
            mylabel = BulkLabels(Cbw + 1)
            'display the CBW mode (Disabled or TUG3 Drop Left/Right, TUG12 Drop left/right, TU12 tie/tie...)
            'display on/off... and add a blinker if muxing occurring...)
            DisplayCbwMode(Cbw)

            ' choose to show CBW-P, CBW-A, CBW-B, or "disabled" based on relevancy of port selected.
            If CbwPortNow(Cbw) And 128 Then       'disabled
                mylabel.Top = 1
                ' A label currently Yellow under the mouse keeps that colour, so a redraw does not
                ' cancel the hover highlight.
                If Not mylabel.BackColor.Equals(Color.Yellow) Then
                    mylabel.BackColor = Color.Silver
                End If
                mylabel.Text = "-"
                mylabel.ContextMenu = Nothing                           'show nothing.
            ElseIf (CbwPortNow(Cbw) And 9) = 0 Then          'Fabric Card Stm-1...
                mylabel.Top = 311
                GetTugNum(Cbw, mylabel)           'cbwA/cbwB/show nothing....
            ElseIf (CbwPortNow(Cbw) And 9) = 1 Then       'LOV Card...  
                mylabel.Top = 1
                GetTugNum(Cbw, mylabel)           'cbwA/cbwB/show nothing....
                mylabel.ContextMenu = cmSpeConfig
            Else
                mylabel.Top = 311       'unused (this is also the default)
                mylabel.BackColor = System.Drawing.Color.Silver
            End If
            ' Displays the CBW labels
            DisplayCBW(Cbw)
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".DisplayBulk")
        End Try
    End Sub

    ' Display CBW Mode of the Bulk of a specified 5 x 4 table (index is 0 or 1)
    Private Sub DisplayCbwMode(ByVal cbw As Integer)
        Dim cbwmode As String
        Dim myCombo As ComboBox

        Try
            myCombo = CbwCombos(cbw + 1)
            cbwmode = ""

            ' Values not listed, such as 8, leave the combo text empty.
            Select Case CbwPortNow(cbw)
                Case 128, 129
                    cbwmode = "Disabled"
                Case 0
                    cbwmode = "TU-12 Drop"
                Case 1
                    cbwmode = "TU-3 Drop"
                Case 2
                    cbwmode = "TU-12 Tie"
                Case 3
                    cbwmode = "TU-3 Tie"
                Case 40, 41
                    cbwmode = "CBW-4"
            End Select

            ' Removed event handlers to avoid recursive calls to Configure
            RemoveHandler cbwA.SelectedValueChanged, AddressOf cbw_SelectedValueChanged
            RemoveHandler cbwB.SelectedValueChanged, AddressOf cbw_SelectedValueChanged

            myCombo.Text = cbwmode

            AddHandler cbwA.SelectedValueChanged, AddressOf cbw_SelectedValueChanged
            AddHandler cbwB.SelectedValueChanged, AddressOf cbw_SelectedValueChanged

            myCombo.BackColor = System.Drawing.SystemColors.Window
            If CbwPortNow(cbw) <> CbwPortVal(cbw) Then
                ' Ignore changes in Transmitting Optical Power orientation
                If (CbwPortNow(cbw) And 8) Then
                    'Transmit power is always ON, so ignore the inclusion of that bit when checking
                    'if the Physical Configuration bits have changed.... just look at bits 3, 4, 5.
                    If (CbwPortNow(cbw) And &H38) <> (CbwPortVal(cbw) And &H38) Then
                        myCombo.BackColor = System.Drawing.Color.Wheat
                    End If
                Else
                    myCombo.BackColor = System.Drawing.Color.Wheat
                End If
            End If
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".DisplayCbwMode")
        End Try
    End Sub

    ' Displays the CBW
    ' The bulk specfies the whole table (0 or 1)
    ' The CBW depends on the mode selected
    Private Sub DisplayCBW(ByVal Cbw As Integer)
        Dim myheight As Integer
        Dim mytop As Integer
        Dim mylabel As Label
        Dim slotstring As String = ""
        Dim SlotNum As Integer
        Dim CbwNum As Integer

        Try
            ' Removes all the CBW's
            If (CbwPortNow(Cbw) And 8) = 0 Then
                'No labels for a disabled port; Display 4 blank labels at the bottom of the table.
                For i As Integer = 0 To 3
                    ' A port without bit 3 has no slot labels, so Top 500 parks all four below the
                    ' visible table.
                    mylabel = CbwSlotLabels(Cbw * 4 + i + 1)
                    mylabel.Top = 500
                Next i
                Exit Sub
            End If

            CbwNum = CbwPortNow(Cbw) And 56

            ' Bits 3-5 (mask 56) equal to 40 select CBW-4 with four slots. Any other combination
            ' shows a single slot.
            If CbwNum = 40 Then            '"CBW-4" :
                SlotNum = 4
            Else        'normal source TU-3 or hairpin TU-12?
                SlotNum = 1
            End If


            ' Display the labels corresponding to the specified bulk (0 or 1) and the specified CBW mode
            For index As Integer = 0 To 3
                mylabel = CbwSlotLabels(Cbw * 4 + index + 1)

                If index < SlotNum Then
                    ' The slots share about 256 pixels. Four slots give height 65 and tops 1, 65,
                    ' 129, 193, and the last is trimmed to 254 - Top (61) so it ends at the table
                    ' bottom. One slot gets top 1 and height 253.
                    myheight = CInt(256 / SlotNum + 1)
                    mylabel.Top = index * (myheight - 1) + 1
                    ' This is used as Left: 58 for CBW-A, 171 for CBW-B.
                    mytop = 113 * Cbw + 58

                    ' With bit 0 set the label spans the full 113-pixel column. Otherwise it is 78
                    ' wide and shifted 35 right, beside the 36-wide TU buttons that Redraw uses
                    ' for this same bit pattern.
                    If (CbwPortNow(Cbw) And 1) Then  ' TU-12 cbw
                        mylabel.Width = 113
                        mylabel.Left = mytop
                    Else                            ' TU-3 port of cbw
                        mylabel.Width = 78
                        mylabel.Left = mytop + 35
                    End If

                    If index = SlotNum - 1 Then
                        mylabel.Height = 254 - mylabel.Top
                    Else
                        mylabel.Height = myheight
                    End If

                    mylabel.BringToFront()
                    mylabel.BackColor = Color.Silver

                    'whether 3 or 4 labels, if TU12 then only the first label.
                    If (CbwPortNow(Cbw) And 1) = 0 And index = 0 Then
                        ' With bit 0 clear, slot 0 shows "TU-12". It is flagged as changed only
                        ' when bit 0 itself differs from the Val copy.
                        mylabel.Text = "TU-12"
                        'save some processing time; I changed the Val to equal Now when I get an Update.
                        If (CbwPortNow(Cbw) And 1) <> (CbwPortVal(Cbw) And 1) Then
                            mylabel.BackColor = Color.Wheat
                        End If
                    Else
                        Select Case Cbw
                            Case 0
                                If SlotsANow(index) <> SlotsAVal(index) Then
                                    mylabel.BackColor = Color.Wheat
                                End If
                                If SlotsANow(index) = &HFF Then
                                    mylabel.Text = "Clear"

                                ElseIf (SlotsANow(index) And 128) = 0 Then      'if this is NOT a port-X hairpin, it must be TUG-3# 1-3
                                    mylabel.Text = "TUG-3#" & ((SlotsANow(index) And 3) + 1)
                                Else
                                    mylabel.Text = showHpSlot(Cbw, index)
                                End If
                            Case 1
                                If SlotsBNow(index) <> SlotsBVal(index) Then
                                    mylabel.BackColor = Color.Wheat
                                End If
                                If SlotsBNow(index) = &HFF Then
                                    mylabel.Text = "Clear"

                                ElseIf (SlotsBNow(index) And 128) = 0 Then      'if this is NOT a port-X hairpin, it must be TUG-3# 1-3
                                    mylabel.Text = "TUG-3#" & ((SlotsBNow(index) And 3) + 1)
                                Else
                                    mylabel.Text = showHpSlot(Cbw, index)
                                End If
                        End Select
                    End If
                Else        'not displayed, so put off bottom of table.
                    mylabel.Top = 500
                End If
            Next index
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".DisplayCBW")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the text for a slot that takes its HP from another CBW slot. A correct link needs the
    ''' source slot to hold 224 + (this CBW + 1) * 4 + this slot, so CBW-A (0) slot 2 expects 230. A
    ''' source of 255 appends "#" and any other mismatch appends "?". Source bits other than 1 or 2
    ''' give an empty string.
    ''' </summary>
    Private Function showHpSlot(ByVal myCbw As Integer, ByVal mySlot As Integer) As String
        Dim myStr As String = ""
        Dim myExpectedHP As Integer
        Dim srcBits As Integer
        Dim mySlotNum As Integer

        Try
            'determine the 6-bit expected HP source name
            myExpectedHP = 224 + (myCbw + 1) * 4 + mySlot
            srcBits = 0
            mySlotNum = 0
            Select Case myCbw
                Case 0
                    ' Bits 2-3 name the source CBW (1 = A, 2 = B) and bits 0-1 give the slot
                    ' there.
                    srcBits = CInt((SlotsANow(mySlot)) And 12) \ 4
                    mySlotNum = (SlotsANow(mySlot)) And 3
                Case 1
                    srcBits = CInt((SlotsBNow(mySlot)) And 12) \ 4
                    mySlotNum = (SlotsBNow(mySlot)) And 3
            End Select

            Select Case srcBits
                Case 1
                    ' check, if the port is inserted, then the hp must be from port A
                    If (CbwPortNow(0) And 8) = 8 Then
                        ' When the source port has bit 3 set it has slots, so the slot number is
                        ' shown. Otherwise the source is a single TU-3.
                        myStr = "CBW-A Slot#" & mySlotNum + 1
                    Else
                        myStr = "CBW-A (TU-3)"
                    End If
                    If SlotsANow(mySlotNum) = &HFF Then
                        myStr = myStr & "#"
                    ElseIf SlotsANow(mySlotNum) <> myExpectedHP Then
                        myStr = myStr & "?"
                    End If

                Case 2
                    ' check, if the port is inserted, then the hp must be from port B
                    If (CbwPortNow(1) And 8) = 8 Then
                        myStr = "CBW-B Slot#" & mySlotNum + 1
                    Else
                        myStr = "CBW-B (TU-3)"
                    End If
                    If SlotsBNow(mySlotNum) = &HFF Then
                        myStr = myStr & "#"
                    ElseIf SlotsBNow(mySlotNum) <> myExpectedHP Then
                        myStr = myStr & "?"
                    End If
            End Select
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".showHpSlot")
        End Try

        Return myStr
    End Function

    ''' <summary>
    ''' Writes the slot 0 source text only when bits 0 and 3 read 1. Every other port shows "Clear"
    ''' in Silver.
    ''' </summary>
    Private Sub GetTugNum(ByVal Cbw As Integer, ByVal mycontrol As Control)
        Dim myHpStm1 As Integer
        Dim textstr As String

        Try
            mycontrol.BackColor = System.Drawing.Color.Silver
            textstr = "Clear"
            myHpStm1 = 0
            If (CbwPortNow(Cbw) And 9) = 1 Then
                Select Case Cbw
                    Case 0      ' When Cbw = A
                        If SlotsANow(0) <> SlotsAVal(0) Then
                            mycontrol.BackColor = System.Drawing.Color.Wheat
                        End If
                        If SlotsANow(0) = &HFF Then
                            'do nothing if clear
                        ElseIf SlotsANow(0) And 128 Then
                            ' Bits 5-6 of slot 0 give 0 for port X; other values go to showHpSlot.
                            ' Masked values are multiples of &H20, so the division is exact.
                            myHpStm1 = CInt((SlotsANow(0) And &H60) / &H20)
                            If myHpStm1 = 0 Then
                                textstr = "Port-X"
                            Else
                                textstr = showHpSlot(Cbw, 0)
                            End If
                        Else
                            textstr = "TUG-3 #" & ((SlotsANow(0) And 3) + 1)
                        End If

                    Case 1      ' When Cbw = B
                        If SlotsBNow(0) <> SlotsBVal(0) Then
                            mycontrol.BackColor = System.Drawing.Color.Wheat
                        End If
                        If SlotsBNow(0) <> &HFF Then
                            If SlotsBNow(0) And 128 Then
                                myHpStm1 = CInt((SlotsBNow(0) And &H60) / &H20)
                                If myHpStm1 = 0 Then
                                    textstr = "Port-X"
                                Else
                                    textstr = showHpSlot(Cbw, 0)
                                End If
                            Else
                                textstr = "TUG-3 #" & ((SlotsBNow(0) And 3) + 1)
                            End If
                        End If
                End Select
            End If
            mycontrol.Text = textstr
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".GetTugNum")
        End Try
    End Sub


    'this function handles what to display when Mouse enters a TU on tsi
    Private Sub TuEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim msgstring As String = ""
        Dim cbw As Integer
        Dim tu As Integer

        Dim descParts(1) As String

        Try
            'also need to re-draw all junk as if it was the sender 
            'but not change values (i.e. dark yellow instead of medium yellow.)
            bulkcolor = sender.backcolor
            ' TuLeave restores the colour saved in bulkcolor, so enter and leave must alternate.
            sender.BackColor = Color.Yellow     'join the 'bulk color' to the TU area currently being looked at.

            Dim tsiRef As Integer = sender.TabIndex
            Dim tsiVal As String = sender.text
            cbw = CInt(tsiRef \ 21)
            ' Here tu is 1-based for display. Column 0 reads "Port X", and 1 and 2 read "CBW-A"
            ' and "CBW-B".
            tu = tsiRef Mod 21 + 1

            If cbw = 0 Then
                msgstring = "Port X, TU#"
            Else
                msgstring = "CBW-" & Chr(cbw + Asc("A") - 1) & ", TU#"
            End If

            msgstring = msgstring & tu

            'precedence... display special condition TU errors, then let user know if TU12/3 connected...
            ' error conditions first
            If tsiVal = "-" Then
                msgstring = msgstring & "  is not connected to a TU-12 source"
            ElseIf tsiVal = "-*" Then
                msgstring = msgstring & vbCrLf & "This TU-12 is passed thru this STM-1 node via the shelf backplane.  This TU-12 is not tied to another ring via the CBWport cable."
            ElseIf tsiVal.EndsWith("#") Then
                ' These checks rely on the suffixes from displayTU: " #" for a missing far end and
                ' " ?" for a wrong one.
                msgstring = msgstring & " ERROR:" & vbCrLf & "This TU-12 hairpin is missing its far-end connection !" & vbCrLf & "Please clear or redo this hairpin"
            ElseIf tsiVal.EndsWith("?") Then
                ' Splits at the first comma only, giving the source column and the TU number.
                descParts = Split(tsiVal, ",", 2)
                msgstring = msgstring & " ERROR:" & vbCrLf & "The far-end hairpin " & descParts(0) & "," & descParts(1) & " is incorrect !" & vbCrLf & "Please clear or redo this hairpin"
            Else
                'cbw=port-x, a, or b; tsival=4 chars like "a , 1" or "c , 15"   But Tu1-3 appear as '4,1' with VBcheck between Nta-Ntc also.
                If tsiVal.Length > 2 Then
                    descParts = Split(tsiVal, ",", 2)
                    ' A numeric first part is a TUG-3 number. "X" or a letter means a hairpin
                    ' source.
                    If IsNumeric(descParts(0)) Then     'tag as either a hairpin TU-12 or a standard TU-3.
                        msgstring = msgstring & " is connected to TU-3#"
                    ElseIf descParts(0) = "X" Then
                        msgstring = msgstring & " is hairpinned to Port-"
                    Else
                        msgstring = msgstring & " is hairpinned to CBW-"
                    End If
                    msgstring = msgstring & descParts(0) & ", TU#" & descParts(1)
                Else
                    msgstring = msgstring & " : ?"
                End If
            End If

            ' The help text is raised after the Try, so an exception still sends whatever message
            ' was built.
            msgstring = msgstring & vbCrLf & "Use Right-Click to edit"

        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".TuEnter")
        End Try

        ' Change help description dynamically
        RaiseEvent OnHelpDescriptionChange(msgstring)
    End Sub

    'this function handles what happens when you leave a TU on tsi... (Return to original backcolor for now.)
    Private Sub TuLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            sender.backcolor = bulkcolor

            ' Change help description dynamically
            RaiseEvent OnHelpDescriptionChange("")
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".TuLeave")
        End Try
    End Sub

    'this function handles what happens when Mouse enters CBW config mode box.
    Private Sub BulkEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim cbw As Integer
        Dim mycombo As ComboBox
        Dim msgstring As String = ""

        Try
            bulkcolor = sender.backcolor
            ' Bulk labels carry TabIndex 63 and 64, giving CBW 0 and 1. The name below uses
            ' Chr(cbw + Asc("A")) without the -1 used for TU columns, where port X is column 0.
            cbw = sender.TabIndex - 63
            mycombo = CbwCombos(cbw + 1)

            ' Change colors only if enabled
            If mycombo.Text <> "Disabled" Then
                sender.BackColor = System.Drawing.Color.Yellow     'join the 'bulk color' to the TU area currently being looked at.
            End If

            'cbw=port-x, a, or b; tsival=4 chars like "a , 1" or "c , 15"   But Tu1-3 appear as '4,1' with VBcheck between Nta-Ntc also.
            msgstring = "CBW-" & Chr(cbw + Asc("A")) & " = " & mycombo.Text & ", " & sender.text & vbCrLf & vbCrLf & "Use Right-Click to edit"
        Catch ex As System.Exception
            RaiseEvent PassError(ex, "Stm1.BulkEnter")
        End Try

        ' Change help description dynamically
        RaiseEvent OnHelpDescriptionChange(msgstring)

    End Sub

    'this function handles what happens you leave the CBW config display while doing an update... (Return to original backcolor for now.)
    Private Sub BulkLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' A saved Gainsboro is restored as Silver, the colour the bulk labels use.
            If bulkcolor.Equals(System.Drawing.Color.Gainsboro) Then
                bulkcolor = System.Drawing.Color.Silver
            End If
            sender.backcolor = bulkcolor

            ' Change help description dynamically
            RaiseEvent OnHelpDescriptionChange("")
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".BulkLeave")
        End Try
    End Sub

End Class
