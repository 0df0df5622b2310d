' Draws the OC-12 cross-connect state held in the shared arrays VtNow, CbwNow and SpeNow onto
' labels and combo boxes, tints any cell Wheat where the current word differs from CbwVal or
' SpeVal, builds hover help text and sets which context-menu items are enabled. Controls are found
' by TabIndex: VT cells at col*NumOfVTs+vt-1, bulk labels at 196+cbw and slot labels at
' 1000+cbw*12+slot-1. Each Enter handler saves the control's colour in the shared field bulkcolor
' and its Leave handler restores it, so a Leave assumes its own Enter ran just before.
' cmPort_Popup sets the menu captions and then calls three enable routines, and the later routines
' override what the earlier ones set.
Option Strict Off
Option Explicit On
Partial Public Class valrevexTsiOC12
#Region " Windows Form Designer generated code "
	Inherits System.Windows.Forms.UserControl
	Implements DatapointCustomControl
	
#End Region

#Region " Local Functions "
    ''' <summary>
    ''' Turns one packed VT word into the cell text that VtEnter later parses: "bypass" or "-" when
    ''' unconnected, otherwise "source,VT", with " *", " #" or " ?" appended for errors. Example:
    ''' &amp;H0305 gives "4,5" (STS-1 #4, VT 5), and &amp;H4205 gives "B,5" (a hairpin to CBW-B, VT
    ''' 5).
    ''' </summary>
    Private Function displayVT(ByVal TsiData As Integer, ByVal col As Integer, ByVal vt As Integer) As String
        Try

            Dim st As String = ""
            Dim bypassVt As Boolean = False
            Dim hairErr As Boolean = False
            Dim farErr As Boolean = False

            ' All &H7F7F bits set means no connection. Column col shows "bypass" only when CBW
            ' col-1 is in mode 6, the value DisplayCbwMode shows as "VT Tie".
            If (TsiData And &H7F7F) = &H7F7F Then
                If col > 0 AndAlso CbwNow(col - 1) = 6 Then
                    st = "bypass"
                Else
                    st = "-"
                End If

            Else
                ' The masked value is a whole multiple of &H100, so the division is exact even
                ' though / yields a Double, and hcol falls in 0–63.
                Dim hcol As Integer = (TsiData And &H3F00) / &H100  'CBW number = 0-6
                Dim hvt As Integer = (TsiData And &H1F)  '1-28 VT#
                ' This is the word the far end must hold to point back at this cell. For col=1 and
                ' vt=4 (zero-based) it is &H4105, so the far end must read hairpin, column 1, VT
                ' 5.
                Dim mvt As Integer = col * &H100 + &H4000 + vt + 1
                ' Bit &H4000 marks a hairpin to another column, with 0 meaning Port X and 1–6
                ' meaning CBW A–F.
                If (TsiData And &H4000) = &H4000 Then
                    If hcol = 0 Then
                        st = "X,"
                    ElseIf hcol < 7 Then
                        st = Chr(hcol + 64) + ","
                    Else
                        st = "?,"
                    End If
                    ' Checks the far end only when both indexes fit VtNow. An unconnected far end
                    ' sets hairErr, and a far end pointing anywhere else sets farErr.
                    If hvt > 0 And hvt < 29 And hcol >= 0 And hcol < 7 Then
                        If (VtNow(hcol, hvt - 1) And &H7F7F) = &H7F7F Then
                            hairErr = True
                        ElseIf (VtNow(hcol, hvt - 1) And &H7F7F) <> (mvt And &H7F7F) Then
                            farErr = True
                        End If
                    End If
                Else
                    ' This is a plain STS-1 drop, where hcol indexes SpeNow. A bulk STS-1 (bit 8)
                    ' cannot carry single VTs, so the cell gets flagged.
                    If hcol >= 0 And hcol < 12 Then
                        If (SpeNow(hcol) And &H8) = 8 Then
                            bypassVt = True
                        End If
                        st = CStr(hcol + 1) + ","
                    Else
                        st = "?"
                    End If
                End If
                ' The VT number must be 1–28, otherwise "?" is appended.
                If hvt > 0 And hvt < 29 Then
                    st = st & CStr(hvt)
                Else
                    st = st & "?"
                End If
            End If
            ' VtEnter branches on these trailing marks, so changing them means changing its tests
            ' as well.
            If bypassVt Then st = st & " *" 'bulk STS-1 error
            If hairErr Then st = st & " #"  'no farend for hairpin
            If farErr Then st = st & " ?"   'wrong farend for hairpin
            Return st
        Catch ex As Exception
            ' On failure the cell gets an empty string, and VtEnter then falls through to its " :
            ' ?" text.
            RaiseEvent PassError(ex, "OC12.displayVt")
            Return ""
        End Try

    End Function
    ''' <summary>
    ''' Positions the per-CBW bulk label and returns True only when it stays visible at Top 1 as a
    ''' real SPE display. A VT-mode result or a caught exception returns the default False.
    ''' </summary>
    Private Function DisplayBulk(ByVal Cbw As Integer) As Boolean
        Dim lb As Label
        Try
            lb = BulkLabels(Cbw)
            ' In disabled modes 128/129 a label highlighted Yellow by BulkEnter keeps that colour,
            ' so the hover highlight survives a redraw.
            If (CbwNow(Cbw) And &H80) <> 0 Then
                lb.Top = 1
                lb.Text = "-"
                lb.ContextMenu = Nothing
                If Not lb.BackColor.Equals(Color.Yellow) Then lb.BackColor = Color.Silver
                Return True
            End If
            ' VT mode (0 or 6): the label is parked at Top 311 unless GetStsNum finds a type
            ' error, which is then shown at the top.
            If (CbwNow(Cbw) And &H9) = 0 Then
                If GetStsNum(Cbw, lb) Then lb.Top = 311 Else lb.Top = 1
                Exit Function
            End If
            ' SPE Drop or Tie (1 or 3) shows the assigned STS-1 and allows the cmSPE menu.
            If (CbwNow(Cbw) And &H9) = 1 Then
                lb.Top = 1
                GetStsNum(Cbw, lb)
                lb.ContextMenu = cmSPE
                Return True

            Else
                ' The bulk modes (bit 8 set) are drawn per slot by DisplayCBW, so the single label
                ' is parked.
                lb.Top = 311
                lb.BackColor = Color.Silver
                Exit Function
            End If
        Catch
        End Try
    End Function
    ''' <summary>
    ''' Shows the mode name in this CBW's combo box. Codes not listed here leave the text empty.
    ''' </summary>
    Private Sub DisplayCbwMode(ByVal cbw As Integer)
        Try
            Dim st As String = ""
            Dim cb As ComboBox
            Select Case CbwNow(cbw)
                Case 128, 129
                    st = "Disabled"
                Case 0
                    st = "VT Drop"
                Case 1
                    st = "SPE Drop"
                Case 3
                    st = "SPE Tie"
                Case 6
                    st = "VT Tie"
                Case 56, 57
                    st = "CBW-3"
                Case 40, 41
                    st = "CBW-4"
                Case 24, 25
                    st = "CBW-6"
                Case 8, 9
                    st = "CBW-12"
            End Select
            cb = CbwCombos(cbw)
            ' The handlers are detached so that setting Text in code does not run
            ' cbw_SelectedValueChanged as if the user had picked a value. They must be re-added
            ' even when nothing changed.
            RemoveHandler cbwA.SelectedValueChanged, AddressOf cbw_SelectedValueChanged
            RemoveHandler cbwB.SelectedValueChanged, AddressOf cbw_SelectedValueChanged
            RemoveHandler cbwC.SelectedValueChanged, AddressOf cbw_SelectedValueChanged
            RemoveHandler cbwD.SelectedValueChanged, AddressOf cbw_SelectedValueChanged
            RemoveHandler cbwE.SelectedValueChanged, AddressOf cbw_SelectedValueChanged
            RemoveHandler cbwF.SelectedValueChanged, AddressOf cbw_SelectedValueChanged

            cb.Text = st

            AddHandler cbwA.SelectedValueChanged, AddressOf cbw_SelectedValueChanged
            AddHandler cbwB.SelectedValueChanged, AddressOf cbw_SelectedValueChanged
            AddHandler cbwC.SelectedValueChanged, AddressOf cbw_SelectedValueChanged
            AddHandler cbwD.SelectedValueChanged, AddressOf cbw_SelectedValueChanged
            AddHandler cbwE.SelectedValueChanged, AddressOf cbw_SelectedValueChanged
            AddHandler cbwF.SelectedValueChanged, AddressOf cbw_SelectedValueChanged

            cb.BackColor = System.Drawing.SystemColors.Window
            ' In bulk modes only the size bits &H38 count here. A change in bit 0 is shown instead
            ' on slot 0 by DisplayCBW.
            If CbwNow(cbw) <> CbwVal(cbw) Then
                If (CbwNow(cbw) And &H8) = 8 Then
                    If (CbwNow(cbw) And &H38) <> (CbwVal(cbw) And &H38) Then cb.BackColor = System.Drawing.Color.Wheat
                Else
                    cb.BackColor = System.Drawing.Color.Wheat

                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Lays out up to 12 slot labels across this CBW's 72-pixel column. It returns True after a
    ''' bulk layout, and False through xit for non-bulk modes or after an error.
    ''' </summary>
    Private Function DisplayCBW(ByVal Cbw As Integer) As Boolean
        Dim lb As Label
        Try
            If (CbwNow(Cbw) And &H8) = 0 Then 'not in cbw bulk mode
                For j As Integer = 0 To 11
                    lb = CbwSlotLabels(Cbw * 12 + j)
                    lb.Top = 500
                Next
                GoTo xit
            End If
            Dim NumSts As Integer = 1
            ' The size bits select how many slots share the 310-pixel height. Any other value
            ' gives 1.
            Select Case (CbwNow(Cbw) And &H38)  'bulk options 4,6,12 via TVG test
                Case &H38 : NumSts = 3
                Case &H28 : NumSts = 4
                Case &H18 : NumSts = 6
                Case &H8 : NumSts = 12
                Case Else : NumSts = 1
            End Select
            Dim h As Integer
            Dim lft As Integer
            Dim vt As Integer
            For j As Integer = 0 To 11
                lb = CbwSlotLabels(Cbw * 12 + j)
                If j < NumSts Then
                    ' Example for NumSts=3: h = 312/3+1 = 105, so tops are 1, 105 and 209, and the
                    ' last height is 310-209 = 101. For 12 slots h is 27 and the last slot gets
                    ' height 23.
                    h = 312 / NumSts + 1
                    lb.Top = j * (h - 1) + 1
                    lft = 72 * Cbw + 58 'sts lines are 72 pixel apart, & start at 58
                    ' With bit 0 clear only the right half (37 px, offset 35) is used, and slot 0
                    ' shows "VT".
                    If (CbwNow(Cbw) And &H1) = 1 Then
                        lb.Width = 72
                        lb.Left = lft
                    Else
                        lb.Width = 37
                        lb.Left = lft + 35
                    End If
                    If j = (NumSts - 1) Then lb.Height = 310 - lb.Top Else lb.Height = h
                    lb.BringToFront()
                    lb.BackColor = System.Drawing.Color.Silver
                    If ((CbwNow(Cbw) And &H1) = 0) And (j = 0) Then
                        lb.Text = "VT"
                        If (CbwNow(Cbw) And &H1) <> (CbwVal(Cbw) And &H1) Then lb.BackColor = System.Drawing.Color.Wheat

                    Else
                        ' This is the SpeNow word expected for an STS-1 sitting in slot j of this
                        ' CBW: slot in the upper bits, bulk bit 8, CBW+1 in the low bits. For
                        ' Cbw=2 and j=3 it is 59.
                        vt = j * 16 + 8 + Cbw + 1
                        For index As Integer = 0 To 11
                            ' The change check only covers entries up to and including the first
                            ' match, because the loop exits there.
                            If SpeNow(index) <> SpeVal(index) Then
                                If SpeVal(index) = vt Or SpeNow(index) = vt Then lb.BackColor = System.Drawing.Color.Wheat
                            End If
                            If SpeNow(index) = vt Then
                                lb.Text = "STS-1" & vbCrLf & "#" & index + 1
                                Exit For
                            Else
                                lb.Text = "Clear"

                            End If
                        Next

                    End If
                Else    'clear all labels
                    lb.Top = 500
                End If
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, "OC12.DisplayCBW")
            Return False
        End Try
        Return True
' Reaching this label without an assignment returns the Boolean default False.
xit:

    End Function
    ''' <summary>
    ''' Writes to mycontrol the first STS-1 whose low three bits equal Cbw+1, or "Clear" if none
    ''' does. It returns False on a VT/bulk type mismatch or an exception, and DisplayBulk uses that
    ''' result to keep the label visible.
    ''' </summary>
    Private Function GetStsNum(ByVal Cbw As Integer, ByVal mycontrol As Control) As Boolean
        Dim retVal As Boolean = True
        Try
            Dim s As String = "Clear"
            mycontrol.BackColor = System.Drawing.Color.Silver
            For j As Integer = 0 To 11
                If (SpeNow(j) And 7) = Cbw + 1 Then
                    If SpeNow(j) <> SpeVal(j) Then mycontrol.BackColor = System.Drawing.Color.Wheat
                    s = "STS-1" & vbCrLf & "#" & j + 1
                    ' Both SPE modes (1, 3) fall into the other branch, which requires a bulk
                    ' STS-1.
                    If (CbwNow(Cbw) And 9) = 0 Then ' cbw is vt mode
                        If (SpeNow(j) And 8) = 8 Then
                            s = "TYPE ERROR" & vbCrLf & " " & s & " should be set to Type=VT1.5 or Cbw=Bypass " & "on STS-1 Tab"
                            retVal = False
                            Exit For
                        End If
                    Else    'bulk cbw
                        If ((SpeNow(j) And 8) = 0) Then
                            s = "TYPE ERROR" & vbCrLf & " " & s & " should be set to Bulk type on STS-1 Tab"
                            retVal = False
                            Exit For
                        End If
                    End If
                    Exit For
                End If
            Next
            mycontrol.Text = s
        Catch
            retVal = False
        End Try
        Return retVal
    End Function
#End Region

#Region " Help Description changes "
    ''' <summary>
    ''' Builds the hover text for a VT cell from its TabIndex and from the text displayVT put in it.
    ''' It still raises OnHelpDescriptionChange after an error, with whatever text was built so far.
    ''' </summary>
    Private Sub VtEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim s As String = ""
        Dim col As Integer
        Dim vt As Integer
        Try
            Dim box As Control = CType(sender, Control)
            ' Saved for VtLeave. Hovering a second cell before leaving the first would overwrite
            ' this value.
            bulkcolor = box.BackColor
            box.BackColor = Color.Yellow
            Dim x As Integer = box.TabIndex
            Dim st As String = box.Text
            col = x \ NumOfVTs
            vt = (x Mod NumOfVTs) + 1
            If col = 0 Then
                s = "Port X, VT#"
            Else
                s = "CBW-" + Chr(col + Asc("A") - 1) + ", VT#"
            End If
            s = s + vt.ToString

            Dim b(1) As String
            If st = "-" Then
                s = s & "  is not connected to a VT source"
            ElseIf st = "bypass" Then
                s = s & vbCrLf & "This VT is passed thru this node via the " & _
                "OC-12 RJ-45 bypass cable.  This VT is not tied to another ring " & _
                "via the CBWport cable."

            ElseIf st.EndsWith("*") Then
                ' For a bulk error the cell text is "n,v *", so b(0) is the STS-1 number.
                b = Split(st, ",", 2)
                s = s & " ERROR:" & vbCrLf & "This VT is connected to a bulk STS-1 !" & _
                   vbCrLf & "Please clear this VT connection or set STS-1 #" & b(0) & " type to VT1.5 (see STS-1 Tab)"
            ElseIf st.EndsWith("#") Then
                s = s & " ERROR:" & vbCrLf & "This VT hairpin is missing its far-end connection !" & _
                    vbCrLf & "Please clear or redo this hairpin"
            ElseIf st.EndsWith("?") Then
                b = Split(st, ",", 2)
                s = s & " ERROR:" & vbCrLf & "The far-end hairpin " & b(0) & ","
                If b.Length > 1 Then s = s & b(1) Else s = s & "?"
                s = s & " is incorrect !" & _
                  vbCrLf & "Please clear or redo this hairpin"
            ElseIf st.Length > 2 Then
                b = Split(st, ",", 2)
                ' A numeric source is an STS-1 number, while a letter or X is a hairpin column.
                If IsNumeric(b(0)) Then s = s & " is connected to STS-1 #" Else s = s & " is hairpinned to CBW-"
                s = s & b(0) & ", VT#"
                If b.Length > 1 Then
                    s = s & b(1)    'vt number
                Else
                    s = s & "?"
                End If
            Else
                s = s & " : ?"
            End If

            s = s & vbCrLf & "Use Right-Click to edit"

        Catch ex As Exception
            RaiseEvent PassError(ex, "OC12.VtEnter")
        End Try
        RaiseEvent OnHelpDescriptionChange(s)
    End Sub
    Private Sub VtLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim box As Control = CType(sender, Control)
            box.BackColor = bulkcolor
            RaiseEvent OnHelpDescriptionChange("")
        Catch ex As Exception
            RaiseEvent PassError(ex, "OC12.VtLeave")
        End Try
    End Sub
    ''' <summary>
    ''' The bulk label's TabIndex minus 196 is the CBW index, which picks the combo and the letter,
    ''' so 196 gives CBW-A.
    ''' </summary>
    Private Sub BulkEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim s As String = ""
        Try
            Dim cb As ComboBox
            Dim box As Control = CType(sender, Control)
            bulkcolor = box.BackColor
            Dim x As Integer = box.TabIndex - 196
            cb = CbwCombos(x)
            ' Disabled labels are not highlighted, which matches DisplayBulk keeping a Yellow
            ' colour.
            If cb.Text <> "Disabled" Then box.BackColor = Color.Yellow
            s = "CBW-" + Chr(x + 65) + " = " + cb.Text + ", " & box.Text.Replace(vbCrLf, " ") & vbCrLf & vbCrLf & "Use Right-Click to edit"
        Catch ex As Exception
            RaiseEvent PassError(ex, "OC12.BulkEnter")
        End Try
        RaiseEvent OnHelpDescriptionChange(s)
    End Sub
    Private Sub BulkLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim box As Control = CType(sender, Control)
            ' A saved Gainsboro is restored as Silver, so that colour never comes back after a
            ' hover.
            If bulkcolor.Equals(Color.Gainsboro) Then bulkcolor = Color.Silver
            box.BackColor = bulkcolor
            RaiseEvent OnHelpDescriptionChange("")
        Catch
        End Try
    End Sub
    Private Sub SlotEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim s As String = ""
        Try
            Dim box As Control = CType(sender, Control)
            bulkcolor = box.BackColor
            box.BackColor = Color.Yellow
            ' Example: TabIndex 1027 gives x=27, which is CBW-C, Slot#4. This matches the
            ' CbwSlotLabels index cbw*12+slot-1.
            Dim x As Integer = box.TabIndex - 1000
            Dim cbw As Integer = x \ 12
            Dim slot As Integer = (x Mod 12) + 1
            s = "CBW-" + Chr(cbw + 65) + " Slot#" & slot.ToString
            ' "Clear" and "VT" are the fixed texts DisplayCBW writes, and any other text is an
            ' STS-1 name.
            If box.Text = "Clear" Then
                s = s & " is not assigned to a STS-1"
            ElseIf box.Text = "VT" Then
                s = s & " is set to VT mode"
            Else
                s = s & " is connected to " & box.Text.Replace(vbCrLf, " ")
            End If
            s = s & vbCrLf & vbCrLf & "Use Right-Click to edit"
        Catch ex As Exception
            RaiseEvent PassError(ex, "OC12.SlotEnter")
        End Try
        RaiseEvent OnHelpDescriptionChange(s)
    End Sub
    Private Sub SlotLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim box As Control = CType(sender, Control)
            If bulkcolor.Equals(Color.Gainsboro) Then bulkcolor = Color.Silver
            box.BackColor = bulkcolor
            RaiseEvent OnHelpDescriptionChange("")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The combo's TabIndex (0–5) gives the letter, and the texts matched are those DisplayCbwMode
    ''' writes. An unmatched text shows only the first line.
    ''' </summary>
    Private Sub CbwEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbwB.MouseEnter, cbwA.DisplayMemberChanged, cbwA.MouseEnter, cbwC.MouseEnter, cbwD.MouseEnter, cbwE.MouseEnter, cbwF.MouseEnter
        Try
            Dim cb As ComboBox = CType(sender, ComboBox)
            Dim i As Integer = cb.TabIndex
            Dim st As String = cb.Text
            Dim s As String = "CBW-" + Chr(65 + i) + " = " + st + vbCrLf
            Dim t As String = ""
            Select Case st
                Case "Disabled" : t = "This configurable bandwidth (CBW) port is disabled."
                Case "VT Drop" : t = "This port can drop up to 28 VT1.5s to a SPE-JIF unit."
                Case "VT Tie" : t = "This port can tie up to 28 VT1.5s to another ring via SPE/CBW port cable."
                Case "SPE Drop" : t = "This CBW port will drop a bulk filled STS-1 to a SPE Unit (ie. DS3, VM40)."
                Case "SPE Tie" : t = "This CBW port connects to another ring at a JMUX unit.  The payload on the CBW Tie must be bulk filled STS-1 (ie DS3, VM40)."
                Case "CBW-3" : t = "This CBW port is configured to drop up to 3 STS-1s"
                Case "CBW-4" : t = "This CBW port is configured to drop up to 4 STS-1s"
                Case "CBW-6" : t = "This CBW port is configured to drop up to 6 STS-1s"
                Case "CBW-12" : t = "This CBW port is configured to drop up to 12 STS-1s"
            End Select

            RaiseEvent OnHelpDescriptionChange(s + t)
        Catch
        End Try
    End Sub
    Private Sub CbwLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbwB.MouseLeave, cbwA.MouseLeave, cbwC.MouseLeave, cbwD.MouseLeave, cbwE.MouseLeave, cbwF.MouseLeave
        Try
            RaiseEvent OnHelpDescriptionChange("")
        Catch
        End Try
    End Sub

#End Region

#Region " Popup "

    ''' <summary>
    ''' Decodes the clicked VT cell from TabIndex exactly as VtEnter does, then sets captions and
    ''' first-pass enables.
    ''' </summary>
    Private Sub cmPort_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmPort.Popup
        Dim x, col, vt As Integer
        Dim colre, st As String
        Try

            Dim menu As ContextMenu = CType(sender, ContextMenu)
            x = menu.SourceControl.TabIndex
            col = x \ NumOfVTs
            vt = (x Mod NumOfVTs) + 1
            colre = ""
            st = ""
            If col = 0 Then
                st = "X"
                colre = "Port "
            Else
                st = Chr(64 + col)
                colre = "CBW-"
            End If

            ClearPort.Text = "Clear " & colre & st
            ClearPort.Enabled = True
            DropSts.Text = "Connect " & colre & st & " to"
            DropSts.Enabled = Not DisableTable

            HpPort.Text = "Hairpin " & colre & st & " to"
            HpPort.Enabled = Not DisableTable
            ClearVt.Text = "Clear " & st + "," + (vt).ToString
            ClearVt.Enabled = True
            EditVT.Text = "Connect " & st + "," + (vt).ToString & " to"
            EditVT.Enabled = (Not DisableVt(col)) And (Not DisableTable)

            HpVt.Text = "Hairpin " & st + "," + (vt).ToString & " to"
            HpVt.Enabled = (Not DisableVt(col)) And (Not DisableTable)

            ' Order matters: enableCBWmenu runs last and resets HpVt, EditVT, HpPort and DropSts,
            ' including the HpVt sub-items set by enableVTmenus.
            enableSTSmenu()
            enableVTmenus()
            enableCBWmenu(col, vt - 1)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".cmPortPopup")
        End Try
    End Sub
    ''' <summary>
    ''' For each of the 12 STS-1s, a bulk entry disables both drop menus. Otherwise whole-port drop
    ''' stays enabled only if no VT anywhere already uses that STS-1.
    ''' </summary>
    Private Sub enableSTSmenu()
        Dim v As Boolean = True 'visible option
        Dim sts As Integer = 0
        For x As Integer = 0 To 11
            If (SpeNow(x) And 8) = 8 Then   'bulk, no choice
                DropSts.MenuItems(x).Enabled = False
                EditVT.MenuItems(x).Enabled = False

            Else
                'check for free vt
                v = True
                For j As Integer = 0 To 6
                    For k As Integer = 0 To 27
                        ' The mask 32512 is &H7F00, so hairpin words (bit &H4000) give 64 or more
                        ' and unconnected words give 127. Neither value matches 0–11.
                        sts = ((VtNow(j, k) And 32512)) / 256
                        If sts = x Then     'connected to this STS-1
                            v = False
                            Exit For
                        End If
                    Next
                    If v = False Then Exit For
                Next
                DropSts.MenuItems(x).Enabled = v
                EditVT.MenuItems(x).Enabled = True
            End If
        Next
    End Sub
    ''' <summary>
    ''' col and vt are the clicked cell's column and zero-based VT. Connecting or hairpinning a
    ''' single VT needs that VT to be free.
    ''' </summary>
    Private Sub enableCBWmenu(ByVal col As Integer, ByVal vt As Integer)
        If (VtNow(col, vt) And &H7F7F) <> &H7F7F Then
            HpVt.Enabled = False
            EditVT.Enabled = False
        Else
            HpVt.Enabled = (Not DisableVt(col)) And (Not DisableTable)
            EditVT.Enabled = (Not DisableVt(col)) And (Not DisableTable)

        End If

        If DisableTable Then
            'check for disable table for port connect choices hairpin, clear, drop
            HpVt.Enabled = False
            EditVT.Enabled = False

        End If
        HpPort.Enabled = Not DisableTable
        DropSts.Enabled = Not DisableTable

        ' Whole-port hairpin and drop are allowed only when all 28 VTs in the column are
        ' unconnected.
        For x As Integer = 0 To 27
            If (VtNow(col, x) And &H7F7F) <> &H7F7F Then 'not a bypassvt
                HpPort.Enabled = False
                DropSts.Enabled = False
                Exit For
            End If
        Next

        'disable port options with cbw drop/tie

        Dim cbws(6) As Integer
        ' Column 0 is Port X, which has no CBW word, so it counts as 0 and passes the mode test.
        For k As Integer = 0 To 6
            If k = 0 Then cbws(k) = 0 Else cbws(k) = CbwNow(k - 1)
        Next
        For x As Integer = 0 To 6
            ' A column is closed as a hairpin target when it is disabled (&H80), when bit 0 is
            ' set, or when it is the clicked column itself.
            If (cbws(x) And &H81) <> 0 Then 'cbw of drop/tie mode
                HpPort.MenuItems(x).Enabled = False
                HpVt.MenuItems(x).Enabled = False

            ElseIf x = col Then
                HpPort.MenuItems(x).Enabled = False
                HpVt.MenuItems(x).Enabled = False
            Else
                HpVt.MenuItems(x).Enabled = True
                HpPort.MenuItems(x).Enabled = True
            End If
        Next
        'disable vt's that are connected
        For x As Integer = 0 To 6
            For y As Integer = 0 To 27
                ' Runs after the loop above, so a column with any connected VT loses its HpPort
                ' item even if it was just enabled.
                If (VtNow(x, y) And &H7F7F) <> &H7F7F Then 'not a bypassvt
                    HpVt.MenuItems(x).MenuItems(y).Enabled = False
                    HpPort.MenuItems(x).Enabled = False

                Else
                    HpVt.MenuItems(x).MenuItems(y).Enabled = True

                End If
            Next

        Next

    End Sub
    ''' <summary>
    ''' The submenu and item indexes are passed to checkVtFree as column and VT, with flag 0 for
    ''' connect and 1 for hairpin.
    ''' </summary>
    Private Sub enableVTmenus()
        For Each mi As MenuItem In EditVT.MenuItems
            For Each mj As MenuItem In mi.MenuItems
                mj.Enabled = checkVtFree(mi.Index, mj.Index, 0)
            Next

        Next
        For Each mi As MenuItem In HpVt.MenuItems
            For Each mj As MenuItem In mi.MenuItems
                mj.Enabled = checkVtFree(mi.Index, mj.Index, 1)
            Next
        Next
    End Sub
    Private Sub cmSpe_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmSPE.Popup
        Try

            Dim x, col As Integer
            Dim menu As ContextMenu = CType(sender, ContextMenu)
            x = menu.SourceControl.TabIndex
            ' A disabled bulk label leaves the menu items as they were before.
            If menu.SourceControl.Text = "-" Then Exit Sub
            col = x - 196
            For y As Integer = 0 To 11
                ' Only bulk STS-1s whose low three bits are 7 are offered. Such a value equals
                ' Cbw+1 for none of CBWs A–F.
                If (SpeNow(y) And 8) = 0 Then ' not bulk
                    menu.MenuItems(y).Enabled = False
                ElseIf (SpeNow(y) And 7) <> 7 Then
                    menu.MenuItems(y).Enabled = False
                Else
                    menu.MenuItems(y).Enabled = True
                End If
            Next


        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".cmSpePopup")
        End Try
    End Sub
#End Region


End Class
