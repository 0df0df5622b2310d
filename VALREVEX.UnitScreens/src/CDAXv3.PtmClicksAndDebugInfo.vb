' Turns context-menu clicks on the cross connect columns into PTM channel assignments, and
' produces the CDAXv3 debug text. Each of the six click handlers reads the clicked row and the
' menu item's position, then calls DoPTMAssignment with a PTM channel (A or B) and a type.
' DoPTMAssignment first clears the source channel and then writes paired assignments into the
' xConnectCols entries, where S and R are indices 0 and 1 and Q and P are 2 and 3, the same
' letters the debug output prints for array indices 0 to 3. DatapointConfig converts between a
' list of configuration rows and the parallel index and value arrays. GetDebugInfo builds row
' lists for FormatDebugTextTable.
Option Strict On
Option Explicit On
Imports System.ComponentModel
Imports VALREVEX.valrevexMYCOM
Imports VALREVEX.valrevexMYCOM.IConfigurationWizard
Imports VALREVEX.valrevexMYCOM.valrevexMyCom
Imports System.Windows.Forms


Partial Public Class CDAXv3
    Inherits UnitBaseControl

    'PTM channel assignments.  We know the ptm channel from the code, here we just assign
    'the correct ports and channels to the cross connect matrix
    ''' <summary>The PTM channel of a PTM assignment, and where the PTM sits: the end of port Q,
    ''' the end of port P, or in between.</summary>
    Private Enum PtmChan
        ''' <summary>
        ''' Channel A maps to cross connect channel index 0 and B to 1 in DoPTMAssignment.
        ''' </summary>
        A
        B
    End Enum
    ''' <summary>
    ''' Only TerminateQ and TerminateP set the terminate flag that is passed to every
    ''' AssignPtmChannel call; Intermediate passes False.
    ''' </summary>
    Private Enum PtmType
        TerminateQ
        TerminateP
        Intermediate
    End Enum

    ''' <summary>
    ''' SRport is the S or R column (0 or 1) and SRchan its zero-based channel; QPchan is the
    ''' channel used on the Q and P columns. Every AssignPtmChannel call gets a hairpin mode
    ''' computed from the pair of columns it links.
    ''' </summary>
    Private Sub DoPTMAssignment(ByVal SRport As Integer, ByVal SRchan As Integer, ByVal QPchan As Integer, ByVal ptm_chan As PtmChan, ByVal ptm_type As PtmType)
        Try

            ' IIf returns Object, so the result is cast back; both branches are constants, so
            ' evaluating both is harmless.
            Dim ptmChanIndex As Integer = CType(IIf(ptm_chan = PtmChan.A, 0, 1), Integer) 'cross connect channel (0 or 1)
            Dim is_terminate As Boolean = ptm_type = PtmType.TerminateQ Or ptm_type = PtmType.TerminateP

            ' Any other port leaves the method silently without changing assignments.
            If (SRport <> 0) And (SRport <> 1) Then Exit Sub

            'Unassign channel if it is SRport/SRchan for the current unit
            ClearHairpinnedChannel(xConnectCols(SRport).Port.Channel(SRchan), SRport)
            ' The old assignment is cleared before the new one is written. The channel is
            ' unassigned only when it equals the port's NMS channel index.
            If xConnectCols(SRport).Port.GetNmsChannelIndex = SRchan Then xConnectCols(SRport).UnassignChannel(SRchan)

            ' Example with channel A: SR(SRchan) goes to P(QPchan), Q(QPchan) goes to SR(SRchan),
            ' and P(QPchan) goes to Q(QPchan). With channel B: SR(SRchan) goes to Q(QPchan),
            ' Q(QPchan) goes to P(QPchan), and P(QPchan) goes back to SR(SRchan). The three links
            ' form a loop whose direction depends on the channel.
            If (ptm_type = PtmType.Intermediate) Then
                Dim pad_port As Integer = CType(IIf(ptm_chan = PtmChan.A, 3, 2), Integer) 'pad port number (port 3 or port 2)
                Dim m_port As Integer = CType(IIf(ptm_chan = PtmChan.A, SRport, 3), Integer) 'multiplex port
                Dim d_port As Integer = CType(IIf(ptm_chan = PtmChan.A, 2, SRport), Integer) 'demultiplex port
                Dim m_chan As Integer = CType(IIf(ptm_chan = PtmChan.A, SRchan, QPchan), Integer) 'multiplex channel
                Dim d_chan As Integer = CType(IIf(ptm_chan = PtmChan.A, QPchan, SRchan), Integer) 'demultiplex channel

                xConnectCols(SRport).AssignPtmChannel(SRchan, pad_port, QPchan, GetHairPinMode(xConnectCols(SRport), xConnectCols(pad_port)), ptmChanIndex, is_terminate)
                xConnectCols(2).AssignPtmChannel(QPchan, m_port, m_chan, GetHairPinMode(xConnectCols(2), xConnectCols(m_port)), ptmChanIndex, is_terminate)
                xConnectCols(3).AssignPtmChannel(QPchan, d_port, d_chan, GetHairPinMode(xConnectCols(3), xConnectCols(d_port)), ptmChanIndex, is_terminate)

            Else 'PtmType.TerminateQ, PtmType.TerminateP
                ' For a termination, only one pad column is used: P (3) for TerminateP and Q (2)
                ' for TerminateQ. The two calls that follow assign both ends, so the link points
                ' both ways.
                Dim pad_port As Integer = CType(IIf(ptm_type = PtmType.TerminateP, 3, 2), Integer) 'pad port number (port 3 or port 2)
                xConnectCols(SRport).AssignPtmChannel(SRchan, pad_port, QPchan, GetHairPinMode(xConnectCols(SRport), xConnectCols(pad_port)), ptmChanIndex, is_terminate)
                xConnectCols(pad_port).AssignPtmChannel(QPchan, SRport, SRchan, GetHairPinMode(xConnectCols(pad_port), xConnectCols(SRport)), ptmChanIndex, is_terminate)

            End If
        Catch ex As Exception
            ' Errors are reported with the method name rather than rethrown, so a failed
            ' assignment can leave only the first steps applied.
            TransferError(ex, Name & ".DoPTMAssignment")
        End Try
    End Sub

    Private Sub PtmSiteChACh_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim SRchan As Integer, mi As MenuItem, ContextMenu1 As valrevexCrossConnect
        Try
            mi = CType(sender, MenuItem)
            ' The menu's source control must sit directly inside a valrevexCrossConnect. Any other
            ' parent makes the cast throw, and the error goes to TransferError.
            ContextMenu1 = CType(mi.GetContextMenu.SourceControl.Parent, valrevexCrossConnect)
            ' The clicked row becomes a zero-based channel index; for example, row 5 gives channel
            ' 4.
            SRchan = ContextMenu1.ClickedRow - 1

            ' The menu item's position among its siblings is used directly as the Q/P channel, so
            ' the items must be listed in channel order from 0.
            DoPTMAssignment(ContextMenu1.valrevexDpArrayIndex, SRchan, mi.Index, PtmChan.A, PtmType.Intermediate)

        Catch ex As Exception
            TransferError(ex, Name & ".PtmSiteChACh_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the channel A handler, but assigns PTM channel B in the intermediate
    ''' arrangement.
    ''' </summary>
    Private Sub PtmSiteChBCh_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim SRchan As Integer, mi As MenuItem, ContextMenu1 As valrevexCrossConnect
        Try
            mi = CType(sender, MenuItem)
            ContextMenu1 = CType(mi.GetContextMenu.SourceControl.Parent, valrevexCrossConnect)
            SRchan = ContextMenu1.ClickedRow - 1

            DoPTMAssignment(ContextMenu1.valrevexDpArrayIndex, SRchan, mi.Index, PtmChan.B, PtmType.Intermediate)

        Catch ex As Exception
            TransferError(ex, Name & ".PtmSiteChBCh_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Terminates on port Q with PTM channel A; the menu item index again selects the Q channel.
    ''' </summary>
    Private Sub PortQChACh_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim SRchan As Integer, mi As MenuItem, ContextMenu1 As valrevexCrossConnect
        Try
            mi = CType(sender, System.Windows.Forms.MenuItem)
            ContextMenu1 = CType(mi.GetContextMenu.SourceControl.Parent, valrevexCrossConnect)
            SRchan = ContextMenu1.ClickedRow - 1

            DoPTMAssignment(ContextMenu1.valrevexDpArrayIndex, SRchan, mi.Index, PtmChan.A, PtmType.TerminateQ)

        Catch ex As Exception
            TransferError(ex, Name & ".PortQChACh_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Terminates on port Q with PTM channel B.
    ''' </summary>
    Private Sub PortQChBCh_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim SRchan As Integer, mi As MenuItem, ContextMenu1 As valrevexCrossConnect
        Try
            mi = CType(sender, System.Windows.Forms.MenuItem)
            ContextMenu1 = CType(mi.GetContextMenu.SourceControl.Parent, valrevexCrossConnect)
            SRchan = ContextMenu1.ClickedRow - 1

            DoPTMAssignment(ContextMenu1.valrevexDpArrayIndex, SRchan, mi.Index, PtmChan.B, PtmType.TerminateQ)

        Catch ex As Exception
            TransferError(ex, Name & ".PortQChBCh_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Terminates on port P with PTM channel A, so the pad column is P (3).
    ''' </summary>
    Private Sub PortPChACh_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim SRchan As Integer, mi As MenuItem, ContextMenu1 As valrevexCrossConnect
        Try
            mi = CType(sender, System.Windows.Forms.MenuItem)
            ContextMenu1 = CType(mi.GetContextMenu.SourceControl.Parent, valrevexCrossConnect)
            SRchan = ContextMenu1.ClickedRow - 1

            DoPTMAssignment(ContextMenu1.valrevexDpArrayIndex, SRchan, mi.Index, PtmChan.A, PtmType.TerminateP)

        Catch ex As Exception
            TransferError(ex, Name & ".PortPChACh_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Terminates on port P with PTM channel B.
    ''' </summary>
    Private Sub PortPChBCh_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim SRchan As Integer, mi As MenuItem, ContextMenu1 As valrevexCrossConnect
        Try
            mi = CType(sender, System.Windows.Forms.MenuItem)
            ContextMenu1 = CType(mi.GetContextMenu.SourceControl.Parent, valrevexCrossConnect)
            SRchan = ContextMenu1.ClickedRow - 1

            DoPTMAssignment(ContextMenu1.valrevexDpArrayIndex, SRchan, mi.Index, PtmChan.B, PtmType.TerminateP)

        Catch ex As Exception
            TransferError(ex, Name & ".PortPChBCh_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Every change of the PDH selection re-runs the timing mode update with False.
    ''' </summary>
    Private Sub comboPDH_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles comboPDH.SelectedIndexChanged

        UpdateTimingModeDp(False)
    End Sub


    'Repaint crossconnect changes, wich could happen because of dowload etc.
    Private Sub CrossConnect_OnValueChange()
        ' Every column is refreshed with UpdateColumn(True), not only the one that changed.
        For Each xcc As valrevexCrossConnect In xConnectCols
            xcc.UpdateColumn(True)
        Next
    End Sub


    Private Sub lblHelp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    End Sub

    ''' <summary>
    ''' One configuration row: a unit, group, datapoint and item address with its value as text. Its
    ''' fields map to columns 0 to 3 of the indices array and to one entry of the values array.
    ''' </summary>
    Public Class DatapointConfig
        Public UnitID As ULong
        Public GroupIndex, DpIndex, ItemIndex As Integer
        Public Value As String
        ' The row's indices in the columns of the configure arrays: unit, group, datapoint, item.
        Public ReadOnly Property indices As Long()
            Get
                ' UnitID is widened to Long; a ULong above Long.MaxValue makes CLng throw an
                ' OverflowException.
                Return New Long() {CLng(UnitID), GroupIndex, DpIndex, ItemIndex}
            End Get
        End Property

        'Used to create objects from configFile
        Public Sub New(ByRef IndicesArray As Array, ByRef ValuesArray As Array, ByVal Index As Integer)
            ' Reads row Index of a two-dimensional indices array with at least four columns. The
            ' values array must be one-dimensional, and a Nothing entry there makes ToString
            ' throw.
            UnitID = CULng(IndicesArray.GetValue(Index, 0))
            GroupIndex = CInt(IndicesArray.GetValue(Index, 1))
            DpIndex = CInt(IndicesArray.GetValue(Index, 2))
            ItemIndex = CInt(IndicesArray.GetValue(Index, 3))
            Value = ValuesArray.GetValue(Index).ToString
        End Sub

        'Used to create objects on the fly
        Public Sub New(ByVal _unitid As ULong, ByVal _groupindex As Integer, ByVal _dpindex As Integer, ByVal _itemindex As Integer, ByVal _value As String)
            UnitID = _unitid
            GroupIndex = _groupindex
            DpIndex = _dpindex
            ItemIndex = _itemindex
            Value = _value
        End Sub

        ''' <summary>
        ''' Both ByRef arrays are replaced by new zero-based Object arrays sized to the list, with
        ''' the same column order the array constructor reads. An empty list yields zero-length
        ''' arrays.
        ''' </summary>
        Public Shared Sub FillArrays(ByRef ItemsList As List(Of DatapointConfig), ByRef IndicesArray As Array, ByRef ValuesArray As Array)
            IndicesArray = Array.CreateInstance(Type.GetType("System.Object"), ItemsList.Count, 4) 'Instantiate as 0 based
            ValuesArray = Array.CreateInstance(Type.GetType("System.Object"), ItemsList.Count)
            For i As Integer = 0 To ItemsList.Count - 1
                Dim dpc As CDAXv3.DatapointConfig = CType(ItemsList.Item(i), CDAXv3.DatapointConfig)
                IndicesArray.SetValue(dpc.UnitID, i, 0)
                IndicesArray.SetValue(dpc.GroupIndex, i, 1)
                IndicesArray.SetValue(dpc.DpIndex, i, 2)
                IndicesArray.SetValue(dpc.ItemIndex, i, 3)
                ValuesArray.SetValue(dpc.Value, i)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' The added names must match the Select Case strings in GetDebugInfo; they follow the base
    ''' categories.
    ''' </summary>
    Public Overrides Function GetDebugInfoCategories() As IList(Of String)
        Dim categories As List(Of String) = MyBase.GetDebugInfoCategories.ToList
        categories.Add("CDAX main")
        categories.Add("cross connect")
        Return categories
    End Function

    Public Overrides Function GetDebugInfo(ByVal category As String) As String
        Dim i, j As Integer
        Dim sText As String, aValues As List(Of List(Of Object))
        Dim xConnCol As valrevexCrossConnect
        Dim chanStr As String
        Dim ch As PortChannel
        Dim chanValue As List(Of Object)

        ' The helpers left-pad hex text: Hex(255) is "FF", so the short form gives "0x00FF" and
        ' the long form "0x000000FF". Longer strings are not truncated.
        Dim Pad0xShort As System.Func(Of String, String) = Function(str As String) "0x" & str.PadLeft(4, "0"c)
        Dim Pad0xLong As System.Func(Of String, String) = Function(str As String) "0x" & str.PadLeft(8, "0"c)

        Select Case category
            Case "CDAX main"
                sText = ""
                sText &= "Private variables:" & vbCrLf & vbCrLf
                aValues = New List(Of List(Of Object))
                With aValues
                    ' The rows alternate between a header row and its value row, with an empty row
                    ' separating the two groups.
                    .Add(New List(Of Object)(New Object() {"comboPDH.valrevexDpName", "m_FlashVersion", "m_UnitOption", "m_ChanAIS_Q", "m_ChanAIS_P", "m_LOS_Q", "m_LOS_P"}))
                    .Add(New List(Of Object)(New Object() {comboPDH.valrevexDpName, Pad0xLong.Invoke(Hex(m_FlashVersion)), Pad0xLong.Invoke(Hex(m_UnitOption)), Pad0xLong.Invoke(Hex(m_ChanAIS_Q)), Pad0xLong.Invoke(Hex(m_ChanAIS_P)), m_LOS_Q, m_LOS_P}))
                    .Add(New List(Of Object))
                    .Add(New List(Of Object)(New Object() {"m_PdhTimingDisable", "m_IsCompanion", "m_PdhMode", "m_UnitE1Protection", "m_UnitSetup", "m_PaddleboardType"}))
                    .Add(New List(Of Object)(New Object() {m_PdhTimingDisable, m_IsCompanion, m_PdhMode, m_UnitE1Protection, Pad0xLong.Invoke(Hex(m_UnitSetup)), m_PaddleboardType}))
                End With
                sText &= FormatDebugTextTable(aValues) & vbCrLf & vbCrLf
                sText &= "Cross connect" & vbCrLf & vbCrLf
                ' When no column has a Port yet, only the hint text is appended in place of the
                ' port table.
                If xConnectCols.Any(Function(xcc) xcc.Port IsNot Nothing) Then
                    sText &= "Ports" & vbCrLf & vbCrLf
                    aValues = New List(Of List(Of Object))
                    With aValues
                        .Add(New List(Of Object)(New Object() {"Port", "Edited", "EditedCount", "EditedNms", "Nms", "Prev Nms", "NumChans", "State"}))
                        .Add(New List(Of Object))
                        For Each xConnCol In xConnectCols
                            chanValue = New List(Of Object)
                            ' Choose is one-based, hence the +1: index 0 shows "S" and index 3
                            ' shows "P". Any other index gives Nothing.
                            chanValue.Add(Choose(xConnCol.valrevexDpArrayIndex + 1, "S", "R", "Q", "P"))
                            If xConnCol.Port IsNot Nothing Then
                                chanValue.Add(xConnCol.Port.Edited)
                                chanValue.Add(xConnCol.Port.EditedCount)
                                chanValue.Add(xConnCol.Port.EditedNms)
                                chanValue.Add(xConnCol.Port.GetNmsChannelIndex)
                                chanValue.Add(xConnCol.Port.GetNmsPrevIndex)
                                chanValue.Add(xConnCol.Port.NumberOfChannels)
                                chanValue.Add(xConnCol.Port.State)
                            Else
                                ' A column without a Port gets a single "null" cell after its
                                ' letter.
                                chanValue.Add("null")
                            End If
                            .Add(chanValue)
                        Next
                    End With
                    sText &= FormatDebugTextTable(aValues) & vbCrLf & vbCrLf
                Else
                    sText &= "Click cross-conenct tab to get cross-connect data" & vbCrLf
                End If
                Return sText


            ' Lists one row per channel of each column that has a Port, with an empty row before
            ' each column.
            Case "cross connect"
                If xConnectCols.Any(Function(xcc) xcc.Port IsNot Nothing) Then
                    aValues = New List(Of List(Of Object))
                    With aValues
                        .Add(New List(Of Object)(New Object() {"p", "ch", "prevvalue", "value", "assgnd", "to port", "to ch", "mode", "dmode", "edited", "hmode", "index", "prbsmode", "ptmchan", "ptm termin", "slot"}))
                        For Each xConnCol In xConnectCols
                            .Add(New List(Of Object))
                            If xConnCol.Port IsNot Nothing Then
                                ' Choose returns Object, so it is converted to text once per
                                ' column and reused for every channel row.
                                chanStr = Choose(xConnCol.valrevexDpArrayIndex + 1, "S", "R", "Q", "P").ToString
                                ' Iterates GetCurrentNumChannels rather than
                                ' Port.NumberOfChannels, and shows the channel one-based.
                                For j = 0 To xConnCol.GetCurrentNumChannels() - 1
                                    chanValue = New List(Of Object)
                                    ch = xConnCol.Port.Channel(j)
                                    chanValue.Add(chanStr)
                                    chanValue.Add((1 + j).ToString)
                                    If ch IsNot Nothing Then
                                        ' PrevValue and Value are shown as four-digit hex, for
                                        ' example 0x001A.
                                        chanValue.Add(Pad0xShort.Invoke(Hex(ch.PrevValue)))
                                        chanValue.Add(Pad0xShort.Invoke(Hex(ch.Value)))
                                        chanValue.Add(ch.Assigned)
                                        chanValue.Add(ch.ToPort)
                                        chanValue.Add(ch.ToChan)
                                        chanValue.Add(ch.Mode)
                                        chanValue.Add(ch.DMode)
                                        chanValue.Add(ch.Edited)
                                        chanValue.Add(ch.HMode)
                                        chanValue.Add(ch.Index)
                                        chanValue.Add(ch.PrbsMode)
                                        chanValue.Add(ch.PtmChannel)
                                        chanValue.Add(ch.PtmTerminate)
                                        chanValue.Add(ch.Slot)
                                    Else
                                        ' A missing channel object gives just the port and channel
                                        ' cells followed by "null".
                                        chanValue.Add("null")
                                    End If
                                    .Add(chanValue)
                                Next
                            End If
                        Next
                    End With
                    Return FormatDebugTextTable(aValues)
                Else
                    Return "Click cross-conenct tab to get cross-connect data" & vbCrLf
                End If

            Case Else
                ' Unknown categories are passed to the base control.
                Return MyBase.GetDebugInfo(category)
        End Select
    End Function


End Class
