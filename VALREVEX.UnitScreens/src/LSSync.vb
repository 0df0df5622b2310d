' Drives a four-port unit editing screen in which each port's channel combo box decides whether
' that port's status, mode and baud-rate controls are active. The constructor registers child
' controls and builds a channel list for each port. Setting Unit enables all control groups
' through RefreshControls. formerChannel holds each port's last accepted channel, and
' Channels_SelectedIndexChanged uses it to undo a choice that collides with another port and to
' decide when Toggle_Channel must run. The generator and analyzer drop-downs list only values
' whose tag is 0 or names a port that currently has a channel.
Imports System.Windows.Forms
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Public Class LSSync
    Inherits UnitBaseControl

    ''' <summary>
    ''' Last accepted channel text per port, indexed by port number minus one. It is the value
    ''' restored when a new choice is rejected, and the value compared against "-" to detect enable
    ''' or disable transitions.
    ''' </summary>
    Private formerChannel(3) As String
    ''' <summary>
    ''' Jagged array holding one list of offered channel strings per port, indexed by port number
    ''' minus one, from which Channels_DropDown rebuilds each combo box.
    ''' </summary>
    Private validChannels(3)() As String
    ''' <summary>
    ''' Records the enablePortControls flag last passed to RefreshControls.
    ''' </summary>
    Private portControlsEnabled As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        portControlsEnabled = False

        Dim ctrl As Control
        Dim ct As Control
        ' Only controls nested exactly one level inside the form's top-level controls are
        ' registered with AddDpControl, all under group 0.
        For Each ct In Me.Controls
            For Each ctrl In ct.Controls
                AddDpControl(ctrl, 0)
            Next
        Next

        Dim ch As valrevexComboBox
        Dim portNum As UInt32
        Dim i As Integer
        For portNum = 1 To 4
            ch = Get_Channel_By_Number(portNum)
            ' Seeds formerChannel with any designer-selected channel. Otherwise the entry stays
            ' Nothing until the first change.
            If (Not ch Is Nothing) AndAlso (Not ch.SelectedItem Is Nothing) Then _
                formerChannel(portNum - 1) = ch.SelectedItem.ToString
            ' Each port gets 25 entries: "-" at index 0, then channels valrevexDpMin to
            ' valrevexDpMax. With the designer range 1..24 this gives {"-", "1", ..., "24"}; the
            ' integers are stored as strings.
            ReDim validChannels(portNum - 1)(24)
            validChannels(portNum - 1)(0) = "-"
            For i = ch.valrevexDpMin To ch.valrevexDpMax
                ' Slot index equals the channel number, so channel 5 lands at index 5 as the text
                ' "5".
                validChannels(portNum - 1)(i) = i
            Next
        Next

    End Sub

    <CLSCompliant(False)> Protected Overrides Property Unit() As IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal Value As IUnit)

            Try
                lblUnitName.Text = "Unit loading..."
                MyBase.Unit = Value
                ' A Nothing unit is still passed to the base, but the controls are left in their
                ' current state.
                If Value Is Nothing Then Exit Property

                ' USER-CONFIG: Add refresh method and other data initialization
                ' here. This routine is called when you select a unit for editing.
                RefreshControls(True, True, True)

            Catch ex As Exception
                TransferError(ex, "Unit set")
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Asks for confirmation only when the physical location is being edited. OK sets
    ''' UpdatePhysLocation, and Cancel sets Cancel and clears UpdatePhysLocation. With no such
    ''' edits, both ByRef flags are left as the caller passed them.
    ''' </summary>
    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            ' And binds tighter than OrElse, so a Rack edit counts only for a non-local unit,
            ' while Shelf or Slot edits always trigger the prompt.
            If (Not UnitIsLocal And Rack.IsEdited) OrElse _
                Shelf.IsEdited OrElse _
                Slot.IsEdited Then
                Dim msg As String = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                msg = msg & "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                msg = msg & "You will not be able to Undo last changes. Proceed?"
                If MsgBox(msg, Microsoft.VisualBasic.MsgBoxStyle.OkCancel Or Microsoft.VisualBasic.MsgBoxStyle.Exclamation, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If

        Catch ex As Exception
            ' If anything throws, the configuration is neither cancelled nor treated as a location
            ' change.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

    ''' <summary>
    ''' Each flag drives one control group, setting Enabled and the inverse valrevexDisableText
    ''' together. Any exception is swallowed, so a failure part-way leaves the remaining controls
    ''' unchanged.
    ''' </summary>
    Private Sub RefreshControls(ByVal enableLpbk As Boolean, ByVal enablePrbs As Boolean, ByVal enablePortControls As Boolean)
        Try
            lblPortMode.Enabled = enableLpbk
            PortMode1.valrevexDisableText = Not enableLpbk
            PortMode1.Enabled = enableLpbk
            PortMode2.valrevexDisableText = Not enableLpbk
            PortMode2.Enabled = enableLpbk
            PortMode3.valrevexDisableText = Not enableLpbk
            PortMode3.Enabled = enableLpbk
            PortMode4.valrevexDisableText = Not enableLpbk
            PortMode4.Enabled = enableLpbk
            grbAddress.Enabled = enableLpbk

            GenStatusEnabled.valrevexDisableText = Not enablePrbs
            lblGenStatusEnabled.Enabled = enablePrbs
            AnalyzerMode.valrevexDisableText = Not enablePrbs
            lblAnalyzerMode.Enabled = enablePrbs
            PrbsCount.valrevexDisableText = Not enablePrbs
            lblPrbsCount.Enabled = enablePrbs
            ' Runs after the PRBS flags so PrbsCount and PrbsReset end up following the analyzer's
            ' current text, overriding the PrbsCount setting just made.
            AnalyzerMode_TextChanged(Nothing, Nothing)

            Channel1.valrevexDisableText = Not enablePortControls
            Channel1.Enabled = enablePortControls
            Channel2.valrevexDisableText = Not enablePortControls
            Channel2.Enabled = enablePortControls
            Channel3.valrevexDisableText = Not enablePortControls
            Channel3.Enabled = enablePortControls
            Channel4.valrevexDisableText = Not enablePortControls
            Channel4.Enabled = enablePortControls
            BaudRate1.valrevexDisableText = Not enablePortControls
            BaudRate1.Enabled = enablePortControls
            BaudRate2.valrevexDisableText = Not enablePortControls
            BaudRate2.Enabled = enablePortControls
            BaudRate3.valrevexDisableText = Not enablePortControls
            BaudRate3.Enabled = enablePortControls
            BaudRate4.valrevexDisableText = Not enablePortControls
            BaudRate4.Enabled = enablePortControls
            portControlsEnabled = enablePortControls
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Also called directly with Nothing arguments from RefreshControls; the sender is ignored.
    ''' </summary>
    Private Sub AnalyzerMode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AnalyzerMode.TextChanged
        Try
            Dim tagv As Integer

            If AnalyzerMode Is Nothing OrElse AnalyzerMode.Text = "" OrElse AnalyzerMode.valrevexDisableText Then
                PrbsCount.valrevexDisableText = True
                PrbsReset.valrevexDisableText = True
            Else
                PrbsCount.valrevexDisableText = False
                tagv = AnalyzerMode.ValueTag(AnalyzerMode.Text)
                ' Reset is offered only for tags 1 to 4. A tag of 3 enables it, while 0 or 13
                ' leaves it greyed.
                PrbsReset.valrevexDisableText = (tagv < 1) Or (tagv > 4)
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the generator list on opening. The group index is 1-based here and converted to
    ''' 0-based for DatapointByName.
    ''' </summary>
    Private Sub GenStatusEnabled_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles GenStatusEnabled.DropDown
        Try
            If GenStatusEnabled.valrevexGrpIndex <= 0 Then Exit Sub
            If GenStatusEnabled.valrevexDisableText Then Exit Sub
            Dim dp As IDatapoint = Unit.DatapointByName((GenStatusEnabled.valrevexGrpIndex - 1), GenStatusEnabled.valrevexDpName)
            ' Clearing happens after the disable checks, so a disabled box keeps its old items,
            ' but a missing datapoint leaves it empty.
            GenStatusEnabled.Items.Clear()
            If dp Is Nothing Then Exit Sub
            Dim o As Array = dp.AllowedValues
            If o Is Nothing Then Exit Sub
            Dim i As Integer
            Dim j As Integer
            For i = 0 To o.Length - 1
                j = dp.ValueTag(Convert.ToString(o.GetValue(i)))
                ' A tag of 0 marks a value tied to no port. Any other tag is treated as a port
                ' number and kept only if that port's channel is not "-".
                If (j = 0) OrElse Port_Enabled(j) Then GenStatusEnabled.Items.Add(o.GetValue(i))
            Next

        Catch ex As Exception
            TransferError(ex, Me.Name & ".GenStatusEnabled_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' Same filtering as the generator list, but nothing is rebuilt when no port has a channel,
    ''' leaving the previous items in place.
    ''' </summary>
    Private Sub AnalyzerMode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles AnalyzerMode.DropDown
        Try
            If AnalyzerMode.valrevexGrpIndex <= 0 Then Exit Sub
            If AnalyzerMode.valrevexDisableText Then Exit Sub
            If Get_Ports_Enabled() < 1L Then Exit Sub
            Dim dp As IDatapoint = Unit.DatapointByName((AnalyzerMode.valrevexGrpIndex - 1), AnalyzerMode.valrevexDpName)
            AnalyzerMode.Items.Clear()
            If dp Is Nothing Then Exit Sub
            Dim o As Array = dp.AllowedValues
            If o Is Nothing Then Exit Sub
            Dim ports As UInt32 = Get_Ports_Enabled()
            Dim i As Integer
            Dim j As Integer
            For i = 0 To o.Length - 1
                j = dp.ValueTag(Convert.ToString(o.GetValue(i)))
                ' Tags of 11 and above map back to a port by subtracting 10; for example, 13 is
                ' checked against port 3.
                If j >= 11 Then j = j - 10
                If (j = 0) OrElse Port_Enabled(j) Then AnalyzerMode.Items.Add(o.GetValue(i))
            Next

        Catch ex As Exception
            TransferError(ex, Me.Name & ".AnalyzerMode_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' Each port's SelectedIndexChanged and DropDown handlers forward to the shared routines with
    ''' that port's combo box and number 1 to 4.
    ''' </summary>
    Private Sub Channel1_SelectedIndexChanging(ByVal sender As Object, ByVal e As System.EventArgs) Handles Channel1.SelectedIndexChanged
        Channels_SelectedIndexChanged(Channel1, e, 1)
    End Sub
    Private Sub Channel1_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Channel1.DropDown
        Channels_DropDown(Channel1, e, 1)
    End Sub
    Private Sub Channel2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Channel2.SelectedIndexChanged
        Channels_SelectedIndexChanged(Channel2, e, 2)
    End Sub
    Private Sub Channel2_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Channel2.DropDown
        Channels_DropDown(Channel2, e, 2)
    End Sub
    Private Sub Channel3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Channel3.SelectedIndexChanged
        Channels_SelectedIndexChanged(Channel3, e, 3)
    End Sub
    Private Sub Channel3_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Channel3.DropDown
        Channels_DropDown(Channel3, e, 3)
    End Sub
    Private Sub Channel4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Channel4.SelectedIndexChanged
        Channels_SelectedIndexChanged(Channel4, e, 4)
    End Sub
    Private Sub Channel4_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Channel4.DropDown
        Channels_DropDown(Channel4, e, 4)
    End Sub

    ''' <summary>
    ''' Falls back to Channel1 for any number outside 1 to 4, so 0 or 5 also return Channel1.
    ''' </summary>
    Private Function Get_Channel_By_Number(ByVal number As UInt32) As valrevexComboBox
        Get_Channel_By_Number = Channel1
        Select Case number
            Case 1
                Get_Channel_By_Number = Channel1
            Case 2
                Get_Channel_By_Number = Channel2
            Case 3
                Get_Channel_By_Number = Channel3
            Case 4
                Get_Channel_By_Number = Channel4
        End Select
    End Function

    ''' <summary>
    ''' Reads the displayed Text of the port's combo box; "-" means no channel is assigned.
    ''' </summary>
    Private Function Port_Enabled(ByVal portNum As UInt32) As Boolean
        Port_Enabled = False
        Try
            Port_Enabled = (Get_Channel_By_Number(portNum).Text <> "-")
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Port_Enabled")
        End Try
    End Function
    ''' <summary>
    ''' Reads SelectedItem instead of Text. A Nothing selection throws, which is reported through
    ''' TransferError, and the function returns False.
    ''' </summary>
    Private Function Port_Enabled(ByRef control As valrevexComboBox) As Boolean
        Port_Enabled = False
        Try
            Port_Enabled = (control.SelectedItem.ToString <> "-")
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Port_Enabled")
        End Try
    End Function

    ''' <summary>
    ''' Counts ports whose channel text is not "-", giving a result from 0 to 4.
    ''' </summary>
    Private Function Get_Ports_Enabled() As UInt32
        Get_Ports_Enabled = 0
        Try
            Dim portNum As UInt32
            For portNum = 1 To 4
                If Port_Enabled(portNum) Then Get_Ports_Enabled = Get_Ports_Enabled + 1
            Next
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Get_Ports_Enabled")
        End Try
    End Function

    ''' <summary>
    ''' Greys or restores one port's label, status fields and baud rate. Numbers outside 1 to 4
    ''' change nothing.
    ''' </summary>
    Private Sub Toggle_Channel(ByVal number As UInt32, ByVal enabled As Boolean)
        Select Case number
            Case 1
                lblPort1.Enabled = enabled
                XmtStatus1.valrevexDisableText = Not enabled
                RcvStatus1.valrevexDisableText = Not enabled
                ' Port mode is touched only while RefreshControls has it enabled, so a disabled
                ' loopback group stays as RefreshControls left it.
                If PortMode1.Enabled Then PortMode1.valrevexDisableText = Not enabled
                ' Baud rate stays greyed unless both its control is enabled and the port has a
                ' channel.
                BaudRate1.valrevexDisableText = Not (BaudRate1.Enabled AndAlso enabled)
            Case 2
                lblPort2.Enabled = enabled
                XmtStatus2.valrevexDisableText = Not enabled
                RcvStatus2.valrevexDisableText = Not enabled
                If PortMode2.Enabled Then PortMode2.valrevexDisableText = Not enabled
                BaudRate2.valrevexDisableText = Not (BaudRate2.Enabled AndAlso enabled)
            Case 3
                lblPort3.Enabled = enabled
                XmtStatus3.valrevexDisableText = Not enabled
                RcvStatus3.valrevexDisableText = Not enabled
                If PortMode3.Enabled Then PortMode3.valrevexDisableText = Not enabled
                BaudRate3.valrevexDisableText = Not (BaudRate3.Enabled AndAlso enabled)
            Case 4
                lblPort4.Enabled = enabled
                XmtStatus4.valrevexDisableText = Not enabled
                RcvStatus4.valrevexDisableText = Not enabled
                If PortMode4.Enabled Then PortMode4.valrevexDisableText = Not enabled
                BaudRate4.valrevexDisableText = Not (BaudRate4.Enabled AndAlso enabled)
        End Select
    End Sub

    ''' <summary>
    ''' Returns True when another port's combo box already shows channelNumber. The source port is
    ''' skipped, so a port never conflicts with itself.
    ''' </summary>
    Private Function Channel_In_Use(ByVal channelNumber As String, ByVal sourcePortNum As UInt32) As Boolean
        Channel_In_Use = False
        Dim portNum As UInt32
        Dim Dest As valrevexComboBox
        Try
            ' "-" is never reported as in use, so any number of ports may be unassigned at once.
            If channelNumber <> "-" Then
                For portNum = 1 To 4
                    If portNum <> sourcePortNum Then
                        Dest = Get_Channel_By_Number(portNum)
                        If (Not Dest Is Nothing) AndAlso (channelNumber = Dest.Text) Then
                            Channel_In_Use = True
                            Exit For
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Channel_In_Use")
        End Try
    End Function

    ''' <summary>
    ''' Rebuilds the list each time it opens, leaving out channels other ports hold. If port 2 shows
    ''' "5", port 1 is offered every entry except "5", and "-" is always kept.
    ''' </summary>
    Private Sub Channels_DropDown(ByRef control As valrevexComboBox, ByVal e As System.EventArgs, ByVal portNum As UInt32)
        Try
            If control.Items.Count > 0 Then control.Items.Clear()
            Dim elem As String
            For Each elem In validChannels(portNum - 1)
                If Not Channel_In_Use(elem, portNum) Then control.Items.Add(elem)
            Next

        Catch ex As Exception
            TransferError(ex, Me.Name & ".Channels_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' Validates a new channel choice against other ports, then updates the port's controls and
    ''' formerChannel.
    ''' </summary>
    Private Sub Channels_SelectedIndexChanged(ByRef control As valrevexComboBox, ByVal e As System.EventArgs, ByVal portNum As UInt32)
        Try
            Dim portEnabled As Boolean
            Dim useConflict As Boolean
            Dim formerCh As String
            Dim newCh As String
            portEnabled = Port_Enabled(control)
            useConflict = False
            formerCh = formerChannel(portNum - 1)
            newCh = control.SelectedItem.ToString
            ' A conflicting choice is reverted to the stored former channel, and formerChannel is
            ' left untouched.
            If portEnabled AndAlso Channel_In_Use(newCh, portNum) Then
                control.SelectedItem = formerCh
                useConflict = True
            End If
            If Not useConflict Then
                ' Moving between two real channels keeps the port enabled, so no toggle is needed.
                ' From "-" to "7" toggles on, and from "7" to "-" toggles off.
                If portEnabled AndAlso (formerCh <> "-") Then
                Else
                    Toggle_Channel(portNum, portEnabled)
                End If
                ' Only an accepted choice becomes the new former channel for the next comparison.
                formerChannel(portNum - 1) = newCh
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".Channels_SelectedIndexChanged")
        End Try
    End Sub

End Class
