' Drives a unit configuration screen: it resets and reloads per-unit state when a unit is
' assigned, rewrites slot data before a paste, and enables or disables fields as related combo
' values and alarms change. Setting Unit clears the cached alarm flags and then refreshes the
' current tab through MainTabControl_SelectedIndexChanged. Alert callbacks and TextChanged
' handlers store flags in m_OpticLevelAlarm, m_OpticLevelFailAlarm and m_StsTypeArray, but they
' redraw only when the matching tab is showing. Otherwise the stored flags are applied the next
' time that tab is selected. Most handlers swallow or forward exceptions through TransferError, so
' a bad value never escapes to the caller.
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Partial Public Class OC12
    Inherits UnitBaseControl

#Region "Properties"
    <CLSCompliant(False)> _
    Protected Overrides Property Unit() As IUnit
        Get
            ' The getter adds nothing; all of the override's work is in the setter.
            Return MyBase.Unit
        End Get
        Set(ByVal value As IUnit)
            Try
                ' The label and hidden tab control show a loading state until the base setter has
                ' run; the Finally block restores visibility whether or not loading succeeded.
                lblUnitName.Text = "Unit loading..."
                MainTabControl.Visible = False

                ' Alarm caches are cleared before the new unit is attached, so flags from the
                ' previous unit cannot color the new one's fields before fresh alerts arrive.
                If Not m_StsTypeArray Is Nothing Then Array.Clear(m_StsTypeArray, 0, m_StsTypeArray.Length)
                m_OpticLevelAlarm = False
                m_OpticLevelFailAlarm = False

                ' m_Local is only updated for a non-null unit, so assigning Nothing leaves the
                ' previous value in place.
                If value IsNot Nothing Then
                    m_Local = value.IsLocal
                End If
                MyBase.Unit = value
                ' Returning here still runs the Finally block, which hides the tab control because
                ' value is Nothing.
                If value Is Nothing Then Return

                ' Called directly with no sender to rebuild whichever tab is currently selected
                ' for the new unit.
                MainTabControl_SelectedIndexChanged(Nothing, Nothing)
            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                ' Tied to value rather than to success, so the tabs are shown again even when
                ' loading threw and the error went to TransferError.
                MainTabControl.Visible = Not (value Is Nothing)
            End Try
        End Set
    End Property
#End Region

#Region "Paste"
    ''' <summary>
    ''' Accepts exactly the six slot datapoint names that GetPort can map; Paste checks this before
    ''' calling GetPort.
    ''' </summary>
    Private Function CorrectDpName(ByVal dpName As String) As Boolean
        Try
            Select Case dpName
                Case "SlotA", "SlotB", "SlotC", "SlotD", "SlotE", "SlotF"
                    Return True
                Case Else
                    Return False
            End Select
        Catch
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Maps SlotA through SlotF to ports 1 through 6, and any other name to -1; Paste never reaches
    ''' the -1 case because it filters with CorrectDpName first.
    ''' </summary>
    Private Function GetPort(ByVal dpName As String) As Integer
        Try
            Select Case dpName
                Case "SlotA"
                    Return 1
                Case "SlotB"
                    Return 2
                Case "SlotC"
                    Return 3
                Case "SlotD"
                    Return 4
                Case "SlotE"
                    Return 5
                Case "SlotF"
                    Return 6
            End Select
        Catch
        End Try
        Return -1
    End Function

    ''' <summary>
    ''' For Opt values above 3, this rebuilds the pasted list: CBWSlots entries are removed and
    ''' replaced by twelve Tsi/SpePort items computed from them, and all other items pass through
    ''' unchanged. Lower options paste the data as given.
    ''' </summary>
    Protected Overrides Sub Paste(ByVal IdByte As Integer, ByVal Opt As Integer, ByVal Data As System.Collections.Generic.IList(Of InventoryItem))
        Try
            If Opt > 3 Then
                If Data Is Nothing Then Return
                If Unit Is Nothing Then Return

                ' Holds one bulk flag per index 0 to 11, filled from Sts/StsType items whose value
                ' text is "Bulk"; an ArrayIndex outside that range throws, and the outer Catch
                ' then aborts the whole paste.
                Dim bIsBulk(11) As Boolean

                For i As Integer = 0 To Data.Count - 1
                    Dim dpi1 As InventoryItem = Data.Item(i)
                    If dpi1.GroupName = "Sts" Then
                        Dim dpi2 As InventoryItem = Data.Item(i)
                        If dpi2.DatapointName = "StsType" Then
                            Dim dpi3 As InventoryItem = Data.Item(i)
                            bIsBulk(dpi3.ArrayIndex) = (Data.Item(i).Value.ToString = "Bulk")
                        End If
                    End If
                Next

                Dim StsSlots As New List(Of InventoryItem)
                Dim iCount As Integer = 0
                Dim TsiSlotsAssigned(11) As Boolean
                Dim TsiSlotsIndex(11) As Integer

                ' Second pass: valid CBWSlots entries are folded into TsiSlotsIndex by the index
                ' in their low nibble, and every other item is kept in StsSlots for the paste.
                For i As Integer = 0 To Data.Count - 1
                    Dim DpName As String = Data.Item(i).DatapointName
                    If Data.Item(i).GroupName = "CBWSlots" AndAlso _
                    CorrectDpName(DpName) Then
                        Dim vSlot As Integer = CInt(Data.Item(i).Value)
                        ' A low byte of all ones marks a slot with no port, so that entry is
                        ' dropped and produces no Tsi value of its own.
                        If (vSlot And &HFF) = &HFF Then ' no port assigned
                            Continue For
                        End If
                        ' The low nibble picks which of the twelve Tsi indices this slot feeds;
                        ' nibble values 12 to 15 have no target and are skipped.
                        Dim General As Integer = vSlot And &HF
                        If General >= 12 Then
                            Continue For
                        End If
                        ' The value packs the slot's ArrayIndex into bits 4 and up, adds 8 when
                        ' that index is bulk, and adds the port in the low bits. Example: vSlot
                        ' &H23 from SlotB at ArrayIndex 2 gives General 3 and (2 << 4) + 2 = 34,
                        ' or 42 if index 3 is bulk. A later entry with the same General overwrites
                        ' an earlier one.
                        If bIsBulk(General) Then
                            TsiSlotsIndex(General) = (Data.Item(i).ArrayIndex << 4) + &H8 + GetPort(DpName)
                        Else
                            TsiSlotsIndex(General) = (Data.Item(i).ArrayIndex << 4) + GetPort(DpName)
                        End If
                        TsiSlotsAssigned(General) = True
                    Else
                        StsSlots.Add(Data.Item(i))
                        iCount += 1
                    End If
                Next

                ' Appends exactly twelve Tsi items, one per index, after the pass-through items,
                ' so the base Paste always receives a full SpePort array.
                For j As Integer = 0 To 11
                    ' iCount is advanced in step with every Add, so this throws only if the
                    ' counter and the list size ever diverge; the throw ends up in TransferError.
                    If iCount <> StsSlots.Count Then Throw New Exception("Conversion index mismatch")
                    Dim val As Integer
                    If TsiSlotsAssigned(j) Then
                        val = TsiSlotsIndex(j)
                    Else
                        ' Indices that received no slot get a fixed default, which differs between
                        ' bulk and non-bulk indices.
                        If bIsBulk(j) Then
                            val = &HF
                        Else
                            val = &H7
                        End If
                    End If
                    StsSlots.Add(New InventoryItem() With _
                        {.GroupIndex = 4, _
                         .DatapointIndex = 10, _
                         .ArrayIndex = j, _
                         .GroupName = "Tsi", _
                         .DatapointName = "SpePort", _
                         .Value = CStr(val)})
                    iCount += 1
                Next
                MyBase.Paste(IdByte, Opt, StsSlots)
            Else
                MyBase.Paste(IdByte, Opt, Data)
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Paste")
        End Try
    End Sub

#End Region

#Region "Configure"
    ''' <summary>
    ''' Wraps the base configuration so that failures are reported through TransferError instead of
    ''' reaching the caller.
    ''' </summary>
    Protected Overrides Sub Configure(ByVal BothSides As Boolean, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try
            MyBase.Configure(BothSides, IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Configure")
        End Try
    End Sub

    ''' <summary>
    ''' Configuring both sides requires a remote unit and a companion with a nonzero ID and the same
    ''' Version as this unit. An Option mismatch blocks it only when the companion's Option is above
    ''' 3.
    ''' </summary>
    Protected Overrides ReadOnly Property CanConfigureBothSides() As Boolean
        Get
            If m_Local Then Return False

            If Unit Is Nothing Then Return False
            If UnitCompanion Is Nothing Then Return False

            If UnitCompanion.ID = 0 Then Return False

            If Unit.Option <> UnitCompanion.Option AndAlso _
            UnitCompanion.Option > 3 Then Return False

            If Unit.Version <> UnitCompanion.Version Then Return False

            Return True
        End Get
    End Property

#End Region

#Region "MainTabControl Changed"
    ''' <summary>
    ''' Refreshes only the selected page. The page is hidden during the update, and DoEvents lets
    ''' the hide paint before the work starts.
    ''' </summary>
    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs)
        Try
            If Unit Is Nothing Then Return
            Dim Index As Integer = MainTabControl.SelectedIndex
            Cursor = Cursors.WaitCursor
            With MainTabControl.TabPages.Item(Index)
                .Visible = False
                Application.DoEvents()

                ' Recorded before the tab-specific refresh, so any base-class code that depends on
                ' the selected collection sees the new page.
                SelectedCollectionIndex = Index

                ' Only pages 0, 1 and 5 have views built from cached state; other pages just
                ' update SelectedCollectionIndex.
                Select Case Index
                    Case 0
                        UpdateTraceRcv()
                        UpdateOpticLevelReceivedBackColor()
                    Case 1
                        For i As Integer = 0 To 11
                            CheckStsPortsToEnable(i)
                        Next
                    Case 5
                        For i As Integer = 0 To 11
                            UpdateStsStatusView(i)
                        Next
                End Select
                .Visible = True
            End With
            Cursor = Cursors.Default
        Catch ex As Exception
            TransferError(ex, "MainTab Changed")
        End Try
    End Sub
#End Region

#Region "DsmuType changed"
    ''' <summary>
    ''' Stores the optic-level alarm flag and repaints only on a change while tab 0 is showing;
    ''' otherwise the stored flag is applied when tab 0 is next selected.
    ''' </summary>
    Public Sub OnOpticLevelAlarmAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim bAlarm As Boolean = CBool(Value)
            If m_OpticLevelAlarm <> bAlarm Then
                m_OpticLevelAlarm = bAlarm
                If MainTabControl.SelectedIndex = 0 Then
                    UpdateOpticLevelReceivedBackColor()
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnSlotAssignedAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Works like the optic-level alarm handler but for the fail flag, which takes precedence when
    ''' the colors are chosen.
    ''' </summary>
    Public Sub OnOpticLevelFailAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim bAlarm As Boolean = CBool(Value)
            If m_OpticLevelFailAlarm <> bAlarm Then
                m_OpticLevelFailAlarm = bAlarm
                If MainTabControl.SelectedIndex = 0 Then
                    UpdateOpticLevelReceivedBackColor()
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnSlotAssignedAlert")
        End Try
    End Sub
#End Region

#Region "SignalStatus & TraceFormat changed"
    Private Sub TraceFormat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TraceFormat.TextChanged
        Try
            UpdateTraceRcv()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Fail alarm gives red on yellow and overrides the plain alarm; the plain alarm alone gives
    ''' orange; with neither flag set, the field reverts to the default colors.
    ''' </summary>
    Private Sub UpdateOpticLevelReceivedBackColor()
        Try
            If m_OpticLevelFailAlarm Then
                OpticRcvLevel.BackColor = Color.Red
                OpticRcvLevel.ForeColor = Color.Yellow
            Else
                OpticRcvLevel.ForeColor = Color.Black
                If m_OpticLevelAlarm Then
                    OpticRcvLevel.BackColor = Color.Orange
                Else
                    OpticRcvLevel.BackColor = SystemColors.Control
                End If
            End If
        Catch
            ' Any failure while coloring falls back to the default, unalarmed appearance.
            OpticRcvLevel.BackColor = SystemColors.Control
            OpticRcvLevel.ForeColor = Color.Black
        End Try
    End Sub

    Private Sub SignalStatus_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SignalStatus.TextChanged
        Try
            UpdateTraceRcv()
            UpdateOpticLevelReceivedBackColor()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' An empty combo text counts as tag 0. TraceWanted is enabled only for trace format tag 2.
    ''' TraceRcv is disabled for format tag 3 or a signal status tag from 1 to 4. Example: format 2
    ''' with status 0 leaves both enabled.
    ''' </summary>
    Private Sub UpdateTraceRcv()
        Try
            Dim index1 As Short = 0
            If TraceFormat.Text <> "" Then index1 = TraceFormat.ValueTag(TraceFormat.Text)

            Dim index2 As Integer = 0
            If SignalStatus.Text <> "" Then index2 = SignalStatus.ValueTag(SignalStatus.Text)

            TraceWanted.valrevexDisableText = index1 <> 2
            TraceRcv.valrevexDisableText = index1 = 3 Or (index2 > 0 And index2 < 5)
        Catch
        End Try
    End Sub

#End Region

#Region "SyncType & SsmInternal changed"
    ''' <summary>
    ''' Despite its name, this handles TextChanged. SsmInternal is disabled when the sync type tag
    ''' is 1, and an empty text leaves it unchanged.
    ''' </summary>
    Private Sub SyncType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SyncType.TextChanged
        Try
            If SyncType.Text <> "" Then
                SsmInternal.valrevexDisableText = SyncType.ValueTag(SyncType.Text) = 1
            End If
        Catch
        End Try
    End Sub

#End Region

#Region "LoopbackMode DropDown"
    ''' <summary>
    ''' Rebuilds the item list every time the list drops down. Entries whose tag is 0 or 1 are
    ''' always offered. Entries with higher tags are offered only when NmsMode's tag is 1 (the
    ''' default for an empty NmsMode) or when the unit is local.
    ''' </summary>
    Private Sub LoopbackMode_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoopbackMode.DropDown
        Try
            If Unit Is Nothing Then Return
            ' A group index of 0 or below means the combo is not bound to a datapoint; the lookup
            ' below reduces it by one.
            If LoopbackMode.valrevexGrpIndex <= 0 OrElse LoopbackMode.Text = "" Then Return
            Dim NmsMd As Integer = 1
            If NmsMode.Text <> "" Then NmsMd = NmsMode.ValueTag(NmsMode.Text)
            Dim bSearchLoopbackNMS As Boolean = (NmsMd = 1)

            Dim dp As IDatapoint = Unit.DatapointByName(LoopbackMode.valrevexGrpIndex - 1, LoopbackMode.valrevexDpName)
            If dp IsNot Nothing Then
                Dim ArrayValues As Array = dp.AllowedValues
                Dim ArrayValueTags As Array = dp.AllowedTags

                ' The allowed values and allowed tags are read as parallel arrays with the same
                ' index, so both must be present before the list is cleared.
                If ArrayValues IsNot Nothing AndAlso _
                ArrayValueTags IsNot Nothing Then
                    LoopbackMode.Items.Clear()
                    For i As Integer = 0 To ArrayValues.Length - 1
                        Dim valuetag As Short = Convert.ToInt16(ArrayValueTags.GetValue(i))
                        If valuetag > 1 Then
                            If bSearchLoopbackNMS Or Unit.IsLocal Then
                                LoopbackMode.Items.Add(ArrayValues.GetValue(i))
                            End If
                        Else
                            LoopbackMode.Items.Add(ArrayValues.GetValue(i))
                        End If

                    Next
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".LoopbackMode_DropDown")
        End Try
    End Sub

#End Region

#Region "StsXXX Status/Type"
    ''' <summary>
    ''' StsStatusN is enabled only when the matching StsTypeN has tag 1. An empty type text leaves
    ''' the status as it is, and indices outside 0 to 11 do nothing.
    ''' </summary>
    Private Sub CheckStsPortsToEnable(ByVal index As Integer)
        Try
            Select Case index
                Case 0
                    If StsType1.Text <> "" Then
                        StsStatus1.valrevexDisableText = StsType1.ValueTag(StsType1.Text) <> 1
                    End If
                Case 1
                    If StsType2.Text <> "" Then
                        StsStatus2.valrevexDisableText = StsType2.ValueTag(StsType2.Text) <> 1
                    End If
                Case 2
                    If StsType3.Text <> "" Then
                        StsStatus3.valrevexDisableText = StsType3.ValueTag(StsType3.Text) <> 1
                    End If
                Case 3
                    If StsType4.Text <> "" Then
                        StsStatus4.valrevexDisableText = StsType4.ValueTag(StsType4.Text) <> 1
                    End If
                Case 4
                    If StsType5.Text <> "" Then
                        StsStatus5.valrevexDisableText = StsType5.ValueTag(StsType5.Text) <> 1
                    End If
                Case 5
                    If StsType6.Text <> "" Then
                        StsStatus6.valrevexDisableText = StsType6.ValueTag(StsType6.Text) <> 1
                    End If
                Case 6
                    If StsType7.Text <> "" Then
                        StsStatus7.valrevexDisableText = StsType7.ValueTag(StsType7.Text) <> 1
                    End If
                Case 7
                    If StsType8.Text <> "" Then
                        StsStatus8.valrevexDisableText = StsType8.ValueTag(StsType8.Text) <> 1
                    End If
                Case 8
                    If StsType9.Text <> "" Then
                        StsStatus9.valrevexDisableText = StsType9.ValueTag(StsType9.Text) <> 1
                    End If
                Case 9
                    If StsType10.Text <> "" Then
                        StsStatus10.valrevexDisableText = StsType10.ValueTag(StsType10.Text) <> 1
                    End If
                Case 10
                    If StsType11.Text <> "" Then
                        StsStatus11.valrevexDisableText = StsType11.ValueTag(StsType11.Text) <> 1
                    End If
                Case 11
                    If StsType12.Text <> "" Then
                        StsStatus12.valrevexDisableText = StsType12.ValueTag(StsType12.Text) <> 1
                    End If
            End Select
        Catch
        End Try
    End Sub

    Private Sub StsType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StsType1.TextChanged, StsType2.TextChanged, StsType3.TextChanged, StsType4.TextChanged, StsType5.TextChanged, StsType6.TextChanged, StsType7.TextChanged, StsType8.TextChanged, StsType9.TextChanged, StsType10.TextChanged, StsType11.TextChanged, StsType12.TextChanged
        Try
            ' All StsType combos share this handler, so each one's valrevexDpArrayIndex must be
            ' 0 to 11.
            Dim vcb As valrevexComboBox = DirectCast(sender, valrevexComboBox)
            CheckStsPortsToEnable(vcb.valrevexDpArrayIndex)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Index selects the entry in m_StsTypeArray; a missing array or an out-of-range index throws
    ''' and is reported. The view is refreshed only on a change while tab 5 is showing.
    ''' </summary>
    Public Sub OnStsTypeChangedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim bAlarm As Boolean = CBool(Value)
            If m_StsTypeArray(Index) <> bAlarm Then
                m_StsTypeArray(Index) = bAlarm
                If MainTabControl.SelectedIndex = 5 Then
                    UpdateStsStatusView(Index)
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnSlotAssignedAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Applies the cached flag to the matching StsN control, then calls StsPath_TextChanged with
    ''' that control as sender so any dependent state is recomputed with the new flag.
    ''' </summary>
    Private Sub UpdateStsStatusView(ByVal index As Integer)
        Try
            Select Case index
                Case 0
                    Sts1.valrevexDisableText = m_StsTypeArray(index)
                    StsPath_TextChanged(Sts1, Nothing)
                Case 1
                    Sts2.valrevexDisableText = m_StsTypeArray(index)
                    StsPath_TextChanged(Sts2, Nothing)
                Case 2
                    Sts3.valrevexDisableText = m_StsTypeArray(index)
                    StsPath_TextChanged(Sts3, Nothing)
                Case 3
                    Sts4.valrevexDisableText = m_StsTypeArray(index)
                    StsPath_TextChanged(Sts4, Nothing)
                Case 4
                    Sts5.valrevexDisableText = m_StsTypeArray(index)
                    StsPath_TextChanged(Sts5, Nothing)
                Case 5
                    Sts6.valrevexDisableText = m_StsTypeArray(index)
                    StsPath_TextChanged(Sts6, Nothing)
                Case 6
                    Sts7.valrevexDisableText = m_StsTypeArray(index)
                    StsPath_TextChanged(Sts7, Nothing)
                Case 7
                    Sts8.valrevexDisableText = m_StsTypeArray(index)
                    StsPath_TextChanged(Sts8, Nothing)
                Case 8
                    Sts9.valrevexDisableText = m_StsTypeArray(index)
                    StsPath_TextChanged(Sts9, Nothing)
                Case 9
                    Sts10.valrevexDisableText = m_StsTypeArray(index)
                    StsPath_TextChanged(Sts10, Nothing)
                Case 10
                    Sts11.valrevexDisableText = m_StsTypeArray(index)
                    StsPath_TextChanged(Sts11, Nothing)
                Case 11
                    Sts12.valrevexDisableText = m_StsTypeArray(index)
                    StsPath_TextChanged(Sts12, Nothing)
            End Select
        Catch
        End Try
    End Sub

#End Region

#Region "StsSection & StsLine changed"
    ''' <summary>
    ''' Section tags 3 and 4 disable both BerS and CvS; any other tag enables them, and an empty
    ''' text leaves them unchanged.
    ''' </summary>
    Private Sub StsSection_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StsSection.TextChanged
        Try
            If StsSection.Text <> "" Then
                Dim index1 As Short = StsSection.ValueTag(StsSection.Text)
                BerS.valrevexDisableText = index1 = 3 Or index1 = 4
                CvS.valrevexDisableText = index1 = 3 Or index1 = 4
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Line tag 4 disables all four line-level and far-end BER and CV fields together; any other
    ''' tag enables them.
    ''' </summary>
    Private Sub StsLine_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StsLine.TextChanged
        Try
            If StsLine.Text <> "" Then
                Dim index1 As Short = StsLine.ValueTag(StsLine.Text)
                BerL.valrevexDisableText = index1 = 4
                CvL.valrevexDisableText = index1 = 4
                BerLfe.valrevexDisableText = index1 = 4
                CvLfe.valrevexDisableText = index1 = 4
            End If
        Catch
        End Try
    End Sub

#End Region

End Class
