' Loads a unit into the Eth1000 unit screen and decides which of its edited settings may be sent
' for configuration. Setting Unit hides the tabs and clear buttons, caches the unit's locality,
' version and option, passes its SDH flag to three fibre-format controls, and shows the tabs only
' if all of that completes. Configure gates sending by security mode. In Low mode, or with an
' admin session, everything goes through the base Configure and then SortConfig. In High mode,
' CheckAllowed classifies the edited values against a fixed list of datapoint names, and
' MyConfigure rebuilds the index and value arrays with only those names and records undo data.
' Both classifiers resolve names through GetDpName and the current unit, so Unit must be set
' before any configure path runs.
#Region " Option Statements "

Option Explicit On
Option Strict On

#End Region

#Region " Imports Statements "

Imports VALREVEX.Service.Extensions

#End Region

<System.CLSCompliant(False)> _
Partial Public Class Eth1000
    Inherits UnitBaseControl

#Region " Unit Definitions (76 lines) "

#Region " Properties (54 lines) "


#Region " Unit "

    ''' <summary>
    ''' Reading returns the base unit unchanged; the setter does all the loading work.
    ''' </summary>
    Protected Overrides Property Unit() As Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal value As Service.Data.IUnit)

            ' Loaded becomes True only after every step below has run, and the Finally block
            ' copies it into MainTabControl.Visible. A Nothing unit or any exception therefore
            ' leaves the tabs hidden.
            Dim Loaded As Boolean = False

            Try

                ' Every control is hidden before the base unit changes, so nothing from the
                ' previous unit stays visible during the switch.
                MainTabControl.Visible = False
                lblUnitName.Text = "Unit loading..."

                clrCV.Visible = False
                clrPkHist.Visible = False
                clrAll.Visible = False
                clrQvMembers.Visible = False

                clrCounters.Visible = False
                clrQueueCounts.Visible = False
                clrQueueCounts1.Visible = False
                clrMacTbl.Visible = False
                clrQvlan.Visible = False

                cmdSetDefaults.Visible = False

                ' These group boxes, both VLAN notes and clrQvlan are hidden here and are not
                ' shown again anywhere in this setter.
                grbQVLanStaticMembers.Visible = False
                grbPvlanMembers.Visible = False
                lblVlanNote.Visible = False
                lblVlanNote1.Visible = False
                grbPortType.Visible = False
                grbDefaultId.Visible = False
                grbFiltering.Visible = False

                ' Clears the port selection. ConfigureDone later passes SelectedPort minus one to
                ' SelectPort3_PortChanged.
                PortSelect3.SelectedPort = -1

                ' The base unit is replaced before the Nothing check, so passing Nothing clears it
                ' rather than keeping the old unit.
                MyBase.Unit = value

                ' Exit Property still runs the Finally block with Loaded False. The tabs stay
                ' hidden and the label keeps its loading text.
                If value Is Nothing Then Exit Property

                ' These fields are filled before AdjustVer is called, so they already hold the new
                ' unit's values when it runs.
                m_IsLocal = value.IsLocal
                m_FirmwareVersion = value.Version
                m_UnitOption = value.Option

                AdjustVer()

                ' Unit here is the getter, which returns the value just stored in the base. The
                ' same SDH flag is given to all three fibre controls.
                Dim tmpSets As Boolean = Unit.Sdh

                GbeTdmSlotsContainer.FibreFormatSDH = tmpSets
                ValrevexGbeLineL.FibreFormatSDH = tmpSets
                ValrevexGbeLineR.FibreFormatSDH = tmpSets

                ' Datapoints Advanced Controls
                clrCV.Visible = True
                clrPkHist.Visible = True
                clrAll.Visible = True
                clrQvMembers.Visible = True
                clrQueueCounts.Visible = True
                clrQueueCounts1.Visible = True
                clrMacTbl.Visible = True
                clrCounters.Visible = True

                cmdSetDefaults.Visible = True

                Loaded = True

            Catch ex As Exception
                ' The error is passed on and Loaded stays False, so the Finally block hides the
                ' tabs.
                TransferError(ex, Name & ".Unit")
            Finally

                ' The tab control is shown only for a non-null unit that loaded completely.
                MainTabControl.Visible = Loaded

            End Try

        End Set
    End Property

#End Region

#End Region

#Region " VALREVEX methods (22 lines) "


    ''' <summary>
    ''' Configure(false, DatapointConfigId.Common, DatapointConfigId.Common, ref IndicesArray, ref ValuesArray) 
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Protected Overrides Sub Configure(ByVal BothSides As Boolean, ByRef IndicesArray As Array, ByRef ValuesArray As Array)

        Try

            Dim Message As String = String.Empty


            ' The prompt appears only when the security field was edited to High without an admin
            ' session. VB And evaluates every operand. Declining sets the field text back to Low
            ' before anything is sent below.
            If SecurityMode1.IsEdited And SecurityMode1.Text = "High" And Not HasAdminSession Then

                Message = "Changing Unit Security to HIGH will prevent non-administrators from changing most unit settings."
                Message &= Microsoft.VisualBasic.vbCr & " Only a VistaNET administrator will be able to change Unit Security back to LOW. Proceed?"

                If MsgBox(Message, MsgBoxStyle.OkCancel, "Unit Security Lock") <> MsgBoxResult.Ok Then
                    SecurityMode1.Text = "Low"
                End If

            End If

            ' The gate reads the stored m_SecurityMode, not the edited field. A change to High
            ' made in this same call is still sent in full while the stored mode is Low.
            If m_SecurityMode = "Low" Or HasAdminSession Then

                MyBase.Configure(BothSides, IndicesArray, ValuesArray)
                ' After the base fills the arrays, SortConfig moves the rows of the LinePortMode
                ' group to the end.
                SortConfig(IndicesArray, ValuesArray)

                Exit Sub

            End If

            ' CheckAllowed returns 0 both when nothing is edited and when it fails with an
            ' exception. Either case reaches the "none allowed" branch and shows its error box.
            Dim CheckResult As Integer = CheckAllowed()

            If CheckResult > 0 Then  ' All allowed

                MyBase.Configure(BothSides, IndicesArray, ValuesArray)
                SortConfig(IndicesArray, ValuesArray)

            ElseIf CheckResult < 0 Then ' Some allowed, some not

                Message = "Some selected fields will not be configured, as they"
                Message &= Microsoft.VisualBasic.vbCr & "require administrator's privileges when the unit is in High Security mode"

                If MsgBox(Message, MsgBoxStyle.OkCancel, "Configuration Warning") = MsgBoxResult.Ok Then
                    ' MyConfigure replaces IndicesArray and ValuesArray with only the permitted
                    ' rows. SortConfig is not applied on this path.
                    MyConfigure(BothSides, IndicesArray, ValuesArray)
                Else
                    MyBase.Cancel()
                End If

            Else ' None allowed

                Message = "Unable to perform configuration changes as all selected fields"
                Message &= Microsoft.VisualBasic.vbCr & "" & Microsoft.VisualBasic.vbLf & "require administrator's privileges when the unit is in High Security mode"

                MsgBox(Message, MsgBoxStyle.OkOnly, "Configuration Error")

                MyBase.Cancel()
            End If

        Catch ex As Exception
            TransferError(ex, Name & ".Configure")
        End Try


    End Sub

#Region " SortConfig (21 lines) "

    ''' <summary>
    ''' Reorders the rows in place; the arrays are references, so the caller sees the changes. Rows
    ''' whose group column equals the LinePortMode group index move to the end, and the order of the
    ''' other rows is not kept.
    ''' </summary>
    Private Sub SortConfig(ByVal IndicesArray As Array, ByVal ValuesArray As Array)

        Try

            If Not IndicesArray Is Nothing AndAlso _
            Not ValuesArray Is Nothing Then

                Dim UpperBd As Integer = IndicesArray.GetUpperBound(0)

                Dim GrpIndex As Integer = Unit.DatapointIndexByName(LinePortMode.valrevexGrpIndex, LinePortMode.valrevexDpName)
                Dim I As Integer

                I = IndicesArray.GetLowerBound(0)
                ' Example: the group column holds [5, G, 7, G], and UpperBd starts at 3. At I=1, G
                ' swaps with row 3 and UpperBd drops to 2. I=1 is still G, so it swaps with row 2
                ' and UpperBd drops to 1. The loop stops with [5, 7, G, G].
                Do While I < UpperBd

                    ' Column 2 holds the group index, in the same row layout MyConfigure writes:
                    ' unit id, config id, group index, datapoint index.
                    If CInt(IndicesArray.GetValue(I, 2)) = GrpIndex Then
                        SwapValues(I, UpperBd, IndicesArray, ValuesArray)
                        UpperBd = UpperBd - 1
                    Else
                        I = I + 1
                    End If

                Loop

            End If

        Catch ex As Exception
            TransferError(ex, Name & ".SortConfig")
        End Try

    End Sub

    ''' <summary>
    ''' Swaps rows i and j across all four index columns and the value, so each value stays with its
    ''' index row. Expects a rank-2 IndicesArray with four columns and a rank-1 ValuesArray.
    ''' </summary>
    Private Sub SwapValues(ByVal i As Integer, ByVal j As Integer, ByRef IndicesArray As Array, ByRef ValuesArray As Array)

        Dim temp As Object = IndicesArray.GetValue(j, 0)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 0), j, 0)
        IndicesArray.SetValue(temp, i, 0)

        temp = IndicesArray.GetValue(j, 1)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 1), j, 1)
        IndicesArray.SetValue(temp, i, 1)

        temp = IndicesArray.GetValue(j, 2)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 2), j, 2)
        IndicesArray.SetValue(temp, i, 2)

        temp = IndicesArray.GetValue(j, 3)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 3), j, 3)
        IndicesArray.SetValue(temp, i, 3)

        temp = ValuesArray.GetValue(j)
        ValuesArray.SetValue(ValuesArray.GetValue(i), j)
        ValuesArray.SetValue(temp, i)

    End Sub

#End Region

#Region " CheckAllowed (63 lines) "

    Private Function CheckAllowed() As Integer
        ' returns
        ' 1 - all allowed
        ' 0 - none allowed, or nothing to configure
        ' -1 - some allowed, some not

        Dim allowed As Integer = 0
        Try

            ' There is one flag per distinct allowed setting. PortMode uses slot 0 and FrameMode
            ' slot 1. Topology uses 2–5 and NumSlots 6–9. Tdm1 through Tdm4 AssignSts use blocks
            ' of 24 starting at 10, 34, 58 and 82. TdmE100 uses 106–109. StsAssignedTdm1 through 4
            ' use blocks of 24 starting at 110, 134, 158 and 182.
            Dim FrAllowed(0 To 206) As Boolean
            Dim I = 0
            For I = 0 To FrAllowed.GetUpperBound(0)
                FrAllowed(I) = False
            Next I
            Dim CntrlsCnt As Integer
            Dim ValsCnt As Integer
            GetConfigCount(CntrlsCnt, ValsCnt)
            ' Nothing edited gives 0, the same code as "none allowed".
            If ValsCnt = 0 Then
                Return 0 ' no configuration to send
            End If

            Dim DpName As String = ""

            For Each ValrevexCol As ValrevexControlsSet In m_ValrevexCollections
                If ValrevexCol.Enabled Then
                    For Each Dp As DatapointCustomControl In ValrevexCol.Controls
                        If Dp.IsEdited Then
                            Dim Indices As Array = Nothing
                            Dim Values As Array = Nothing
                            Dp.GetValueArray(Values)
                            Dp.GetIndicesArray(Indices)

                            ' Index row valCount gives the datapoint's group index in column 0 and
                            ' its datapoint index in column 1.
                            For valCount As Integer = 0 To Values.Length - 1
                                ' Controls carry a 1-based GroupIndex, and the unit lookup takes
                                ' it 0-based.
                                Dim configId As Integer = Dp.GroupIndex - 1
                                Dim grpind = CInt(Indices.GetValue(valCount, 0))
                                Dim dind As Integer = CInt(Indices.GetValue(valCount, 1))
                                DpName = GetDpName(configId, grpind)
                                ' Each name offsets its block base by the datapoint index. For
                                ' example, Tdm2AssignSts with dind 3 sets flag 37. A dind past the
                                ' block's end spills into the next block. Past 206 it throws,
                                ' which ends in the Catch. Unlisted or unresolved names set no
                                ' flag.
                                Select Case DpName
                                    Case "PortMode"
                                        FrAllowed(0) = True
                                    Case "FrameMode"
                                        FrAllowed(1) = True
                                    Case "Topology"
                                        FrAllowed(2 + dind) = True
                                    Case "NumSlots"
                                        FrAllowed(6 + dind) = True
                                    Case "Tdm1AssignSts"
                                        FrAllowed(10 + dind) = True
                                    Case "Tdm2AssignSts"
                                        FrAllowed(34 + dind) = True
                                    Case "Tdm3AssignSts"
                                        FrAllowed(58 + dind) = True
                                    Case "Tdm4AssignSts"
                                        FrAllowed(82 + dind) = True
                                    Case "TdmE100" ' MG00008240
                                        FrAllowed(106 + dind) = True
                                    Case "StsAssignedTdm1" ' MG00010249
                                        FrAllowed(110 + dind) = True
                                    Case "StsAssignedTdm2" ' MG00010249
                                        FrAllowed(134 + dind) = True
                                    Case "StsAssignedTdm3" ' MG00010249
                                        FrAllowed(158 + dind) = True
                                    Case "StsAssignedTdm4" ' MG00010249
                                        FrAllowed(182 + dind) = True
                                End Select
                            Next
                        End If
                    Next
                End If
            Next

            ' Only distinct flags are counted, so the same setting edited twice counts once.
            Dim sum As Integer = 0
            For I = 0 To FrAllowed.GetUpperBound(0)
                If FrAllowed(I) = True Then
                    sum = sum + 1
                End If
            Next I

            ' Example: three values are counted, covering PortMode, Topology dind 1 and an
            ' unlisted name. Flags 0 and 3 are set, so sum is 2. That is neither 3 nor 0, so the
            ' result is -1.
            If sum = ValsCnt Then
                Return 1 ' all are allowed
            ElseIf sum = 0 Then
                Return 0 ' none are allowed
            Else
                Return -1 ' some are allowed, some not
            End If


        Catch ex As Exception
            ' After the error is passed on, the function ends without a Return and yields the
            ' default 0.
            TransferError(ex, Name & ".CheckAllowed")
        End Try

    End Function

    ''' <summary>
    ''' Counts the edited controls, and their values, in enabled collections only. CheckAllowed uses
    ''' the values count as the total to match.
    ''' </summary>
    Private Sub GetConfigCount(ByRef ControlsCount As Integer, ByRef ValuesCount As Integer)

        Dim ConfigCount As Integer = 0
        Dim ValCount As Integer = 0
        Dim DpName As String = ""

        For Each ValrevexCol As ValrevexControlsSet In m_ValrevexCollections
            If ValrevexCol.Enabled Then
                Dim currCount As Integer = ValrevexCol.Controls.Count

                ' Reads positions 1 through Count of Controls.
                For i As Integer = 1 To currCount
                    Dim Dp = DirectCast(ValrevexCol.Controls(i), DatapointCustomControl)
                    If Dp.IsEdited Then
                        ConfigCount = ConfigCount + 1

                        ' Passes False, where MyConfigure passes its own BothSides argument.
                        ValCount = ValCount + Dp.ConfigureCount(False)

                    End If
                Next
            End If
        Next

        ControlsCount = ConfigCount
        ValuesCount = ValCount

    End Sub

    ''' <summary>
    ''' Finds a datapoint name based on its indexes
    ''' </summary>
    ''' <param name="grpIndexRcvd"></param>
    ''' <param name="dpIndexRcvd"></param>
    ''' <returns>the name of the dp, or "" if name not found. Must usually be an error.</returns>
    ''' <remarks>called by MyConfigure and CheckAllowed</remarks>
    Private Function GetDpName(ByVal grpIndexRcvd As Integer, ByVal dpIndexRcvd As Integer) As String

        ' Any lookup failure, or a Nothing datapoint, yields "". An empty name matches no case in
        ' the callers, so that value is neither flagged nor sent.
        Try
            Dim dp As Service.Data.IDatapoint = Unit.Datapoint(grpIndexRcvd, dpIndexRcvd)
            If dp Is Nothing Then Return ""

            Return dp.Name
        Catch e As Exception
            Return "" ' couldn't find this item.
        End Try

    End Function

    Private Sub MyConfigure(ByVal BothSides As Boolean, ByRef IndicesArray As Array, ByRef ValuesArray As Array)

        ' The timer state is saved before the timer is stopped, so the Finally block can put it
        ' back.
        Dim Tmp As Boolean = Me.m_TickTimer.Enabled
        Dim cntID As Integer
        Try

            ' Keeps the timer from firing while the arrays are being rebuilt.
            m_TickTimer.Enabled = False

            Dim SomeConfigured As Boolean = False
            Dim ConfigureThis As Boolean = False
            Dim CntrlsCnt As Integer
            Dim ValsCnt As Integer

            ' The first pass only sizes the buffers: cntID counts edited controls and ValsCnt sums
            ' their value counts.
            For Each ValrevexCol As ValrevexControlsSet In m_ValrevexCollections

                If ValrevexCol.Enabled Then


                    For Each Dp As DatapointCustomControl In ValrevexCol.Controls
                        If Dp.IsEdited Then
                            cntID += 1
                            ValsCnt += Dp.ConfigureCount(BothSides)
                        End If
                    Next
                End If
            Next

            ' With nothing to send, no arrays are built, no undo entry is added and m_CanConfig is
            ' cleared. The Finally block still restores the timer.
            If ValsCnt = 0 Then
                m_CanConfig = False
                Exit Sub
            End If

            ' Buffers are sized for every value. The rows kept are later copied into arrays
            ' trimmed to ValsCnt.
            Dim tmpIndicesArray As Array = System.Array.CreateInstance(System.Type.GetType("System.Object"), ValsCnt, 4)
            Dim ValuesArraytmp As Array = System.Array.CreateInstance(System.Type.GetType("System.Object"), ValsCnt)
            Dim GroupsDpsArrayTmp As Array = System.Array.CreateInstance(System.Type.GetType("System.Object"), cntID, 3)

            cntID = 0
            ValsCnt = 0
            ' grpInd is the 0-based position of the enabled collection, counting enabled
            ' collections only. Ind is the 1-based position of the control within its collection.
            Dim grpInd As Integer = 0
            Dim Ind As Integer = 1
            Dim DpName As String = ""

            For Each ValrevexCol As ValrevexControlsSet In m_ValrevexCollections
                If ValrevexCol.Enabled Then
                    For Each Dp As DatapointCustomControl In ValrevexCol.Controls
                        If Dp.IsEdited Then
                            Dim Indices As Array = Nothing
                            Dim Values As Array = Nothing
                            ' Fills Values, and Indices with the group index in column 0 and the
                            ' datapoint index in column 1 for each value.
                            Dp.Configure(BothSides, Values, Indices)
                            SomeConfigured = False
                            For valCount As Integer = 0 To Values.Length - 1
                                Dim configId As Integer = Dp.GroupIndex - 1
                                Dim dpGrpInd As Integer = CInt(Indices.GetValue(valCount, 0))
                                Dim dind As Integer = CInt(Indices.GetValue(valCount, 1))

                                DpName = GetDpName(configId, dpGrpInd)
                                ' Same name list as CheckAllowed, so exactly the values it flagged
                                ' are kept.
                                Select Case DpName
                                    Case "PortMode"
                                        ConfigureThis = True
                                    Case "FrameMode"
                                        ConfigureThis = True
                                    Case "Topology"
                                        ConfigureThis = True
                                    Case "NumSlots"
                                        ConfigureThis = True
                                    Case "Tdm1AssignSts"
                                        ConfigureThis = True
                                    Case "Tdm2AssignSts"
                                        ConfigureThis = True
                                    Case "Tdm3AssignSts"
                                        ConfigureThis = True
                                    Case "Tdm4AssignSts"
                                        ConfigureThis = True
                                    Case "TdmE100"  ' MG00008240 add E100 fixed assignment
                                        ConfigureThis = True
                                    Case "StsAssignedTdm1"  ' MG00010249 add fixed connection STS Slot assignments
                                        ConfigureThis = True
                                    Case "StsAssignedTdm2"  ' MG00010249 add fixed connection STS Slot assignments
                                        ConfigureThis = True
                                    Case "StsAssignedTdm3"  ' MG00010249 add fixed connection STS Slot assignments
                                        ConfigureThis = True
                                    Case "StsAssignedTdm4"  ' MG00010249 add fixed connection STS Slot assignments
                                        ConfigureThis = True
                                    Case Else
                                        ConfigureThis = False
                                End Select

                                If ConfigureThis Then
                                    SomeConfigured = True
                                    ' Row layout is unit id, config id, group index, datapoint
                                    ' index, with the value stored at the same row. ValsCnt now
                                    ' counts kept rows.
                                    tmpIndicesArray.SetValue(m_UnitId, ValsCnt, 0)
                                    tmpIndicesArray.SetValue(configId, ValsCnt, 1)
                                    tmpIndicesArray.SetValue(dpGrpInd, ValsCnt, 2)
                                    tmpIndicesArray.SetValue(dind, ValsCnt, 3)
                                    ValuesArraytmp.SetValue(Values.GetValue(valCount), ValsCnt)
                                    ValsCnt = ValsCnt + 1

                                End If
                            Next
                            ' A control is recorded for undo only if at least one of its values
                            ' was kept. Its row is (position, collection, True).
                            If SomeConfigured Then
                                GroupsDpsArrayTmp.SetValue(Ind, cntID, 0)
                                GroupsDpsArrayTmp.SetValue(grpInd, cntID, 1)
                                GroupsDpsArrayTmp.SetValue(SomeConfigured, cntID, 2)
                                cntID = cntID + 1
                            End If
                        End If
                        ' Ind advances for every control, edited or not, so it tracks the
                        ' control's true position.
                        Ind = Ind + 1
                    Next
                    grpInd = grpInd + 1
                    Ind = 1
                End If
            Next

            Dim I = 0
            ' ValsCnt holds the number of filled rows.
            For I = 0 To ValuesArraytmp.Length - 1
                If ValuesArraytmp.GetValue(I) Is Nothing Then
                    cntID = I
                    Exit For
                End If
            Next I

            ' Example: 4 values are buffered and 2 are kept, so ValsCnt is 2. Both output arrays
            ' get exactly 2 rows, copied in order.
            ValuesArray = System.Array.CreateInstance(System.Type.GetType("System.Object"), ValsCnt)
            IndicesArray = System.Array.CreateInstance(System.Type.GetType("System.Object"), ValsCnt, 4)

            For I = 0 To ValsCnt - 1
                ValuesArray.SetValue(ValuesArraytmp.GetValue(I), I)
                IndicesArray.SetValue(tmpIndicesArray.GetValue(I, 0), I, 0)
                IndicesArray.SetValue(tmpIndicesArray.GetValue(I, 1), I, 1)
                IndicesArray.SetValue(tmpIndicesArray.GetValue(I, 2), I, 2)
                IndicesArray.SetValue(tmpIndicesArray.GetValue(I, 3), I, 3)
            Next

            cntID = 0
            ' Length / 3 is the row count. Rows never filled hold Nothing, and CBool(Nothing) is
            ' False, so they are skipped.
            Dim UBound As Integer = CInt(GroupsDpsArrayTmp.Length / 3)
            For I = 0 To UBound - 1
                If CBool(GroupsDpsArrayTmp.GetValue(I, 2)) Then
                    cntID = cntID + 1
                End If
            Next

            Dim GroupsDpsArray As Array = System.Array.CreateInstance(System.Type.GetType("System.Object"), cntID, 2)
            cntID = 0
            UBound = CInt(GroupsDpsArrayTmp.Length / 3)
            For I = 0 To UBound - 1
                If CBool(GroupsDpsArrayTmp.GetValue(I, 2)) Then
                    GroupsDpsArray.SetValue(GroupsDpsArrayTmp.GetValue(I, 0), cntID, 0)
                    GroupsDpsArray.SetValue(GroupsDpsArrayTmp.GetValue(I, 1), cntID, 1)
                    cntID = cntID + 1
                End If
            Next
            ' The undo entry pairs the (position, collection) table of touched controls with the
            ' BothSides flag used. Both are added only after a successful build.
            m_UndoIndicesCollection.Add(GroupsDpsArray, Nothing, Nothing, Nothing)
            m_UndoBothSidesCollection.Add(BothSides, Nothing, Nothing, Nothing)
            m_Configuring = True

        Catch ex As Exception
            ' On failure, both output arrays are returned as Nothing before the error is thrown.
            IndicesArray = Nothing
            ValuesArray = Nothing
            Toss(0, ex, Name & ".Configure")
        Finally
            ' Example: if the timer was running and the unit is still loaded, it is turned back
            ' on. If the unit is now Nothing, it stays off.
            If Not Me.m_TickTimer.Enabled Then
                Me.m_TickTimer.Enabled = Tmp AndAlso (Not MyBase.Unit Is Nothing)
            End If
            Me.lblHelp.Text = ""
        End Try

    End Sub

#End Region

#Region " ConfigureDone (6 lines) "

    Protected Overrides Sub ConfigureDone(ByVal result As Global.VALREVEX.ConfigureResult)

        Try
            MyBase.ConfigureDone(result)

            ' When the QVLAN tab is open, its port view is refreshed with SelectedPort minus one;
            ' port 3 passes 2.
            If MainTabControl.SelectedTab Is Me.TabQvLans Then SelectPort3_PortChanged(CInt(PortSelect3.SelectedPort - 1), True)

        Catch ex As Exception
            TransferError(ex, Name & ".ConfigureDone")
        End Try

    End Sub

#End Region

#Region " ConfigureValidate (20 lines) "

    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)

        Try

            ' And binds tighter than OrElse. The test reads (not local And Rack edited) OrElse
            ' Shelf edited OrElse Slot edited, so Shelf or Slot edits prompt for local units too.
            If (UnitIsLocal = False) And _
                Rack.IsEdited OrElse _
                Shelf.IsEdited OrElse _
                Slot.IsEdited Then

                Dim sMsg As String = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                sMsg &= "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                sMsg &= "You will not be able to Undo last changes. "
                sMsg &= "Proceed?"

                ' OK sets UpdatePhysLocation and leaves Cancel as it was. Any other answer sets
                ' Cancel and clears UpdatePhysLocation.
                If MsgBox(sMsg, MsgBoxStyle.Critical Or MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If

            End If

        Catch ex As Exception
            ' On an exception, both flags are cleared and the error is not passed on, so
            ' configuration continues without a location update.
            Cancel = False
            UpdatePhysLocation = False
        End Try

    End Sub

#End Region

#End Region

#End Region

End Class
