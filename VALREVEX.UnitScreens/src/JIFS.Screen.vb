' Drives one unit's screen: setting Unit resets the view, derives the display option and version,
' relabels the controls for SDH or SONET wording, and refreshes the selected tab. Configure and
' Undo pass through to the base class, then SortConfig reorders the returned change arrays so that
' "JvtSlot" entries come last. Alert handlers and tab or slot change handlers update shared state,
' chiefly m_AssignedSlots and m_UnitLowerOption, and then call the same refresh routines.
' UpdateFields and UpdateDs0ChannelTabFields depend on m_UnitLowerOption, so the setter must
' assign it before calling them.
Imports VALREVEX.ApplicationException
Imports VALREVEX.Service
Imports VALREVEX.Service.Extensions
Imports VALREVEX.valrevexFormRepeaterDpItem
Imports VALREVEX.valrevexProtectionMode
Imports VALREVEX.valrevexSwitchCommandColored

Imports Defs

Partial Public Class JIFS
    Inherits UnitBaseControl

#Region "Custom Properties"

    <CLSCompliant(False)> _
    Protected Overrides Property Unit() As Global.VALREVEX.Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal value As Global.VALREVEX.Service.Data.IUnit)
            ' The tab control stays hidden until the Finally block, which shows it again only for
            ' a non-null unit, so an error or a cleared unit leaves the tabs hidden.
            Try
                Me.MainTabControl.Visible = False
                Me.lblUnitName.Text = "Unit loading..."
                ' Slot assignment flags from the previous unit are cleared here;
                ' OnSlotAssignedAlert fills them in again as alerts arrive for the new unit.
                If Not Me.m_AssignedSlots Is Nothing Then Array.Clear(Me.m_AssignedSlots, 0, Me.m_AssignedSlots.Length)
                Me.jvtDataTable.valrevexGrpIndex = 0
                For index As Integer = 0 To Me.VTSlotRadioButtons.GetUpperBound(0)
                    Me.VTSlotRadioButtons(index).Checked = False
                Next
                If Me.MainTabControl.SelectedIndex = 1 Then Me.SelectedCollectionIndex = 1
                If value IsNot Nothing Then
                    ' The lower option is the last decimal digit of DisplayOption: for example, 23
                    ' Mod 10 gives 3, which shows the BER/CV fields, and 21 gives 1, which hides
                    ' them.
                    Me.m_UnitLowerOption = CByte(value.DisplayOption Mod 10)
                    Me.m_UnitVersion = value.Version()
                    ' Both field updates run before MyBase.Unit is assigned, so they may use only
                    ' the option and version fields set just above, not the Unit property.
                    Me.UpdateFields()
                    Me.UpdateDs0ChannelTabFields()
                End If
                MyBase.Unit = value
                ' Exit Property still runs the Finally block, which hides the tab control for a
                ' Nothing unit.
                If value Is Nothing Then Exit Property
                Me.m_UnitLowerOption = CByte(value.DisplayOption Mod 10)

                Dim isSdh As Boolean = (Me.Unit.Sdh)
                If isSdh Then Me.ShowSdh() Else Me.ShowSonet()

                ' Every DS0 channel table in both collections gets the same SDH flag as the unit,
                ' so their wording matches the labels that ShowSdh or ShowSonet just set.
                For Each item As valrevexChTblJifs In Me.DS0Channels
                    item.IsSdh = isSdh
                Next
                For Each item As ChTblJifs2 In Me.DS0Channels2
                    item.IsSdh = isSdh
                Next
                If Me.Unit.DisplayOption > 1 Then Me.jvtDataTable.valrevexJifMode = valrevexJvtData.JifModes.JIFSHARE Else Me.jvtDataTable.valrevexJifMode = valrevexJvtData.JifModes.JIFSHARE
                ' Calls the tab handler directly, with no sender or event args, so that the
                ' currently selected tab is refreshed for the new unit.
                Me.MainTabControl_SelectedIndexChanged(Nothing, Nothing)
            Catch ex As Exception
                Me.TransferError(ex, "Unit set")
            Finally
                Me.MainTabControl.Visible = Not value Is Nothing
            End Try
        End Set
    End Property

#End Region

#Region "Config Override"

    ''' <summary>
    ''' Overrides the base member and calls the respective base member.
    ''' </summary>
    ''' <param name="BothSides">Both sides flag</param>
    Protected Overrides Sub Configure(ByVal BothSides As Boolean, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        ' The base call fills the two arrays, and only then can SortConfig reorder them; errors
        ' are reported through TransferError and are not rethrown.
        Try
            MyBase.Configure(BothSides, IndicesArray, ValuesArray)
            Me.SortConfig(IndicesArray, ValuesArray)
        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".Configure")
        End Try
    End Sub

    ''' <summary>
    ''' Overrides the base member and calls the respective base member.
    ''' </summary>
    Protected Overrides Sub Undo(ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        ' Same order as Configure: the base Undo fills the arrays first, and SortConfig then moves
        ' "JvtSlot" entries to the end.
        Try
            MyBase.Undo(IndicesArray, ValuesArray)
            Me.SortConfig(IndicesArray, ValuesArray)
        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".Undo")
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation only when the physical location changes; a Rack edit counts only when
    ''' the unit is not local, while Shelf or Slot edits always count.
    ''' </summary>
    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            If ((Not UnitIsLocal And Rack.IsEdited) OrElse Shelf.IsEdited OrElse Slot.IsEdited) Then

                Dim text As String = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                text &= "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                text &= "You will not be able to Undo last changes. Proceed?"
                ' OK lets configuration go ahead with the location update; Cancel both cancels and
                ' clears the update flag.
                If (MsgBox(text, MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical Or MsgBoxStyle.Question, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok) Then
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If
        Catch ex As Exception
            ' On any error both flags are cleared, so configuration goes ahead without a location
            ' update instead of being blocked.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Value is converted with CBool, and exactly one of the awake and sleep indicators ends up
    ''' visible with its text enabled.
    ''' </summary>
    Public Sub OnOpModeChangedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim awake As Boolean = CBool(Value)

            Me.OpModeAwake.Visible = awake
            Me.OpModeAwake.valrevexDisableText = Not awake

            Me.OpModeSleep.Visible = Not awake
            Me.OpModeSleep.valrevexDisableText = awake
        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".OnOpModeChangedAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Partitions the pending changes in place, in three groups: all other entries first, then
    ''' "JvtSlot" entries whose value is "-", then "JvtSlot" entries with a real value. For example,
    ''' [A(JvtSlot,"3"), B(other), C(JvtSlot,"-")] becomes [B, C, A]. The order within each group is
    ''' not kept. The arrays are passed ByVal, but arrays are reference types, so the swaps still
    ''' change the caller's arrays.
    ''' </summary>
    Private Sub SortConfig(ByVal IndicesArray As System.Array, ByVal ValuesArray As System.Array)
        Try
            If Not IndicesArray Is Nothing AndAlso Not ValuesArray Is Nothing Then
                ' Column 2 of IndicesArray holds the data point index, which is compared with the
                ' index of "JvtSlot" in group 0.
                Dim index As Integer = Unit.DatapointIndexByName(0, "JvtSlot")
                Dim ubound As Integer = IndicesArray.GetUpperBound(0)

                Dim aux As Integer = IndicesArray.GetLowerBound(0)
                ' When a swap happens, aux is not advanced, because the element just brought in
                ' from the end has not been checked yet; ubound shrinks so that entries already
                ' placed are never moved again.
                Do While aux <= ubound
                    If CInt(IndicesArray.GetValue(aux, 2)) = index AndAlso ValuesArray.GetValue(aux).ToString() <> "-" Then
                        Me.SwapValues(aux, ubound, IndicesArray, ValuesArray)
                        ubound -= 1
                    Else
                        aux += 1
                    End If
                Loop

                ' The second pass scans only the region left unsorted by the first pass, and moves
                ' the "-" slot entries to just before the entries placed there.
                aux = IndicesArray.GetLowerBound(0)
                Do While aux <= ubound
                    If CInt(IndicesArray.GetValue(aux, 2)) = index AndAlso ValuesArray.GetValue(aux).ToString() = "-" Then
                        Me.SwapValues(aux, ubound, IndicesArray, ValuesArray)
                        ubound -= 1
                    Else
                        aux += 1
                    End If
                Loop
            End If
        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".SortConfig")
        End Try
    End Sub

    ''' <summary>
    ''' Swaps rows i and j in all four columns (0 to 3) of the two-dimensional IndicesArray, and the
    ''' matching elements of ValuesArray, so that each index row stays paired with its value.
    ''' </summary>
    Private Sub SwapValues(ByVal i As Integer, ByVal j As Integer, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Dim aux As Object = IndicesArray.GetValue(j, 0)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 0), j, 0)
        IndicesArray.SetValue(aux, i, 0)

        aux = IndicesArray.GetValue(j, 1)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 1), j, 1)
        IndicesArray.SetValue(aux, i, 1)

        aux = IndicesArray.GetValue(j, 2)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 2), j, 2)
        IndicesArray.SetValue(aux, i, 2)

        aux = IndicesArray.GetValue(j, 3)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 3), j, 3)
        IndicesArray.SetValue(aux, i, 3)

        aux = ValuesArray.GetValue(j)
        ValuesArray.SetValue(ValuesArray.GetValue(i), j)
        ValuesArray.SetValue(aux, i)
    End Sub

    ''' <summary>
    ''' Refreshes only the controls of the newly selected tab, because other handlers skip inactive
    ''' tabs; the page is hidden while it is refreshed and shown again afterwards.
    ''' </summary>
    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim selectedIndex As Integer = Me.MainTabControl.SelectedIndex

            Me.Cursor = Cursors.WaitCursor
            Dim tab As System.Windows.Forms.TabPage = Me.MainTabControl.TabPages(selectedIndex)
            tab.Visible = False
            ' SelectedCollectionIndex follows the tab index one for one, and the Unit setter also
            ' uses it for tab 1.
            Me.SelectedCollectionIndex = selectedIndex
            Select Case selectedIndex
                Case 1
                    Me.RefreshDS0RadioButtons()
                Case 3
                    Me.RefreshJvtDataSlots()
                Case 2
                    Me.TieGroupBoxShowHide()
                Case 0
                    ' Errors from the dropdown refreshes are ignored, but one failure skips the
                    ' remaining dropdowns in this list, for example an error in SlotS skips R, Q
                    ' and P. The receive and status refreshes below still run.
                    Try
                        Me.SlotS_DropDown(Nothing, Nothing)
                        Me.SlotR_DropDown(Nothing, Nothing)
                        Me.SlotQ_DropDown(Nothing, Nothing)
                        Me.SlotP_DropDown(Nothing, Nothing)
                    Catch
                    End Try

                    Me.Rcv_TextChanged(Me.RcvS, Nothing)
                    Me.Rcv_TextChanged(Me.RcvR, Nothing)
                    Me.Rcv_TextChanged(Me.RcvQ, Nothing)
                    Me.Rcv_TextChanged(Me.RcvP, Nothing)

                    Me.StatusS_TextChanged(Nothing, Nothing)
                    Me.StatusR_TextChanged(Nothing, Nothing)
                    Me.StatusQ_TextChanged(Nothing, Nothing)
                    Me.StatusP_TextChanged(Nothing, Nothing)
            End Select
            tab.Visible = True
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.TransferError(ex, "MainTab Changed")
        End Try
    End Sub

    ''' <summary>
    ''' Index selects the port: 0 to 3 map to S, R, Q and P. The flag is stored whatever tab is
    ''' shown, so a later tab switch sees it, and only the visible tab is refreshed now.
    ''' </summary>
    Public Sub OnSlotAssignedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim assigned As Boolean = CBool(Value)
            Me.m_AssignedSlots(Index) = assigned
            Select Case Me.MainTabControl.SelectedIndex
                Case 1
                    Me.RefreshDS0RadioButtons()
                Case 3
                    Me.RefreshJvtDataSlots()
                Case 2
                    Select Case Index
                        Case 0
                            ' A tie cable field is shown as active only when its slot is assigned
                            ' and its tie-mode alert value is true; if either is false, its text
                            ' is disabled.
                            Me.TieCableS.valrevexDisableText = Not (assigned AndAlso CBool(Me.TieModeAlertsArray(Index).Value))
                        Case 1
                            Me.TieCableR.valrevexDisableText = Not (assigned AndAlso CBool(Me.TieModeAlertsArray(Index).Value))
                        Case 2
                            Me.TieCableQ.valrevexDisableText = Not (assigned AndAlso CBool(Me.TieModeAlertsArray(Index).Value))
                        Case 3
                            Me.TieCableP.valrevexDisableText = Not (assigned AndAlso CBool(Me.TieModeAlertsArray(Index).Value))
                    End Select
                    Me.TieGroupBoxShowHide()
            End Select
        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".OnSlotAssignedAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Sets the SONET wording and binds the four mode controls to the Jvt mode data points; all
    ''' mode and slot controls are made visible, enabled and active.
    ''' </summary>
    Private Sub ShowSonet()
        Me.lblJvtVt.Text = "VT#"
        Me.lblJvtMode.Text = "JVT Mode"
        Me.lblJvtSlot.Text = "JIFport Slot"

        Me.lblJvtS.Text = "JVT-S"
        Me.lblJvtR.Text = "JVT-R"
        Me.lblJvtQ.Text = "JVT-Q"
        Me.lblJvtP.Text = "JVT-P"

        Me.ModeS.valrevexDpName = "JvtModeS"
        Me.ModeR.valrevexDpName = "JvtModeR"
        Me.ModeQ.valrevexDpName = "JvtModeQ"
        Me.ModeP.valrevexDpName = "JvtModeP"

        Me.ModeS.Visible = True
        Me.ModeR.Visible = True
        Me.ModeQ.Visible = True
        Me.ModeP.Visible = True

        Me.ModeS.Enabled = True
        Me.ModeR.Enabled = True
        Me.ModeQ.Enabled = True
        Me.ModeP.Enabled = True

        Me.ModeS.valrevexDisableText = False
        Me.ModeR.valrevexDisableText = False
        Me.ModeQ.valrevexDisableText = False
        Me.ModeP.valrevexDisableText = False

        Me.SlotS.valrevexDisableText = False
        Me.SlotR.valrevexDisableText = False
        Me.SlotQ.valrevexDisableText = False
        Me.SlotP.valrevexDisableText = False

        Me.TabChannels.Text = "DS0 Channels"

        Me.grbJvtSel1.Text = "JVT"
        Me.JvtS1.Text = "JVT-S"
        Me.JvtR1.Text = "JVT-R"
        Me.JvtQ1.Text = "JVT-Q"
        Me.JvtP1.Text = "JVT-P"

        Me.lblTieS.Text = "JVT-S"
        Me.lblTieR.Text = "JVT-R"
        Me.lblTieQ.Text = "JVT-Q"
        Me.lblTieP.Text = "JVT-P"

        Me.lblFarJvt.Text = "Far JVT port"
        Me.lblFarSpe.Text = "Far SPE"
        Me.lblFarVT.Text = "Far VT#"

        Me.lblNoTie.Text = "There are no Tie connectons"
        ' The tie group box starts hidden but enabled here, so the tie tab can be used with SONET
        ' units.
        Me.grbTie.Visible = False
        Me.grbTie.Enabled = True

        Me.TabJvtData.Text = "Show VT"
        Me.grbJvtSel.Text = "JVT"
        Me.grbJvtData.Text = "VT Superframe"
        Me.JvtS.Text = "JVT-S"
        Me.JvtR.Text = "JVT-R"
        Me.JvtQ.Text = "JVT-Q"
        Me.JvtP.Text = "JVT-P"

        Me.lblV5.Text = "Start of VT-SPE"
    End Sub

    ''' <summary>
    ''' SDH counterpart of ShowSonet: it uses CBUS and TU wording and binds the mode controls to the
    ''' Tvt data points instead.
    ''' </summary>
    Private Sub ShowSdh()
        Me.lblJvtVt.Text = "TU#"
        Me.lblJvtMode.Text = "CBUS Mode"
        Me.lblJvtSlot.Text = "TIFport Slot"

        Me.lblJvtS.Text = "CBUS-S"
        Me.lblJvtR.Text = "CBUS-R"
        Me.lblJvtQ.Text = "CBUS-Q"
        Me.lblJvtP.Text = "CBUS-P"

        Me.ModeS.valrevexDpName = "TvtModeS"
        Me.ModeR.valrevexDpName = "TvtModeR"
        Me.ModeQ.valrevexDpName = "TvtModeQ"
        Me.ModeP.valrevexDpName = "TvtModeP"

        Me.ModeS.Visible = True
        Me.ModeR.Visible = True
        Me.ModeQ.Visible = True
        Me.ModeP.Visible = True

        Me.ModeS.Enabled = True
        Me.ModeR.Enabled = True
        Me.ModeQ.Enabled = True
        Me.ModeP.Enabled = True

        Me.ModeS.valrevexDisableText = False
        Me.ModeR.valrevexDisableText = False
        Me.ModeQ.valrevexDisableText = False
        Me.ModeP.valrevexDisableText = False

        Me.SlotS.valrevexDisableText = False
        Me.SlotR.valrevexDisableText = False
        Me.SlotQ.valrevexDisableText = False
        Me.SlotP.valrevexDisableText = False

        Me.TabChannels.Text = "64 kb/s Channels"

        Me.grbJvtSel1.Text = "CBUS"
        Me.JvtS1.Text = "CBUS-S"
        Me.JvtR1.Text = "CBUS-R"
        Me.JvtQ1.Text = "CBUS-Q"
        Me.JvtP1.Text = "CBUS-P"

        Me.lblTieS.Text = "CBUS-S"
        Me.lblTieR.Text = "CBUS-R"
        Me.lblTieQ.Text = "CBUS-Q"
        Me.lblTieP.Text = "CBUS-P"

        Me.lblFarJvt.Text = "Far CBUS port"
        Me.lblFarSpe.Text = "Far TUG-3"
        Me.lblFarVT.Text = "Far TU-1#"

        Me.lblNoTie.Text = "This tab is not applicable to TN1U/e systems"
        ' With SDH, the tie group box is both hidden and disabled, and the no-tie label says the
        ' tab does not apply.
        Me.grbTie.Visible = False
        Me.grbTie.Enabled = False

        Me.TabJvtData.Text = "Show TU-11"
        Me.grbJvtSel.Text = "CBUS"
        Me.grbJvtData.Text = "TU-11 Multiframe"
        Me.JvtS.Text = "CBUS-S"
        Me.JvtR.Text = "CBUS-R"
        Me.JvtQ.Text = "CBUS-Q"
        Me.JvtP.Text = "CBUS-P"

        Me.lblV5.Text = "Start of VC-11"
    End Sub

#Region "Dinamic View"

    ''' <summary>
    ''' Evolution mode is shown only when the caller allows new fields and the unit version is at
    ''' least 36; for example, version 35 with option 3 keeps it hidden. The mode group is resized
    ''' and the location and unit groups are moved so that the layout fits either way.
    ''' </summary>
    Private Sub UpdateEvolutionModeView(ByVal enableNewFields As Boolean)
        Try
            Dim showEvolution As Boolean = (enableNewFields And Me.m_UnitVersion >= 36UI)
            Me.EvolutionMode.Visible = showEvolution
            Me.EvolutionMode.valrevexDisableText = Not showEvolution

            If showEvolution Then
                Me.grbMode.Height = c_grbMode_Height_with_Evol_Mode
                Me.grbLocation.Location = New Point(3, c_grbLocation_Location_Y_with_Evol_Mode)
                Me.grbUnit.Location = New Point(c_grbUnit_Location_X, c_grbUnit_Location_Y_with_Evol_Mode)
            Else
                Me.grbMode.Height = c_grbMode_Height_without_Evol_Mode
                Me.grbLocation.Location = New Point(3, c_grbLocation_Location_Y__without_Evol_Mode)
                Me.grbUnit.Location = New Point(c_grbUnit_Location_X, c_grbUnit_Location_Y__without_Evol_Mode)
            End If
        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".UpdateEvolutionModeView")
        End Try
    End Sub

    ''' <summary>
    ''' The plain error labels and the BER/CV controls are mutually exclusive: an option above 1
    ''' shows and enables the BER/CV controls and hides the labels, and any other option does the
    ''' reverse. Errors are swallowed without being reported.
    ''' </summary>
    Private Sub UpdateFields()
        Try
            Dim showBerCv As Boolean = Me.m_UnitLowerOption > 1
            Me.grbMode.Visible = showBerCv
            Me.grbMode.Enabled = showBerCv
            ' Evolution mode follows the same option test as the BER/CV controls, plus the version
            ' check inside UpdateEvolutionModeView.
            Me.UpdateEvolutionModeView((Me.m_UnitLowerOption > 1))

            For Each labelS As valrevexLabel In Me.m_ErrorFieldsLabels
                labelS.Enabled = Not showBerCv
                labelS.Visible = Not showBerCv
            Next

            For Each berCvS As valrevexBerCvJifShare In Me.m_ErrorFieldsBerCvs
                berCvS.Enabled = showBerCv
                berCvS.Visible = showBerCv
            Next
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Enables exactly one channel table family: DS0Channels when the lower option is 0 or 1, and
    ''' DS0Channels2 when it is above 1. Errors are swallowed without being reported.
    ''' </summary>
    Private Sub UpdateDs0ChannelTabFields()
        Try
            Dim showDs0s As Boolean = Me.m_UnitLowerOption > 1
            For Each ds0 As valrevexChTblJifs In Me.DS0Channels
                ds0.Enabled = Not showDs0s
            Next
            For Each ds0 As ChTblJifs2 In Me.DS0Channels2
                ds0.Enabled = showDs0s
            Next
        Catch

        End Try
    End Sub

#End Region

#Region "Status"

    ''' <summary>
    ''' Colors the receive label RcvS/RcvR/RcvQ/RcvP by its value
    ''' </summary>
    Private Sub Rcv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The sender must be a valrevexLabel; any other type makes DirectCast throw, and the error
        ' is reported.
        Try
            Dim control As valrevexLabel = DirectCast(sender, valrevexLabel)

            ' Disabled or empty labels keep their current color. The text "-" restores the system
            ' control color, and any other text turns the label light blue.
            If (Not control.valrevexDisableText) Then
                If control.Text <> "" Then
                    If control.Text <> "-" Then
                        control.BackColor = Color.LightSkyBlue
                    Else
                        control.BackColor = System.Drawing.SystemColors.Control
                    End If
                End If
            End If
        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".Rcv_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Check Slot S dropdown has value "-" and sets necessary things then
    ''' </summary>
    Private Sub SlotS_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A slot text of "-" marks port S as unused, and an empty text changes nothing.
        Try
            If Not Me.Unit Is Nothing Then
                If Not SlotS Is Nothing Then
                    If SlotS.Text <> "" Then
                        Dim slotsVal As Boolean = SlotS.Text = "-"
                        ' These six fields follow the slot both ways, disabled for "-" and enabled
                        ' otherwise.
                        StatusS.valrevexDisableText = slotsVal
                        OutputS.valrevexDisableText = slotsVal
                        VtS.valrevexDisableText = slotsVal
                        XmtS.valrevexDisableText = slotsVal
                        RcvS.valrevexDisableText = slotsVal
                        ThreshS.valrevexDisableText = slotsVal
                        ' This group is only ever disabled here: when the slot has a real value,
                        ' these fields keep whatever state they already had.
                        If slotsVal Then
                            PriorityS.valrevexDisableText = slotsVal
                            ForceS.valrevexDisableText = slotsVal
                            SoyS.valrevexDisableText = slotsVal
                            LocBerS.valrevexDisableText = slotsVal
                            LocCntS.valrevexDisableText = slotsVal
                            FarBerS.valrevexDisableText = slotsVal
                            FarCntS.valrevexDisableText = slotsVal
                            LocBerS2.valrevexDisableText = slotsVal
                            LocCntS2.valrevexDisableText = slotsVal
                            FarBerS2.valrevexDisableText = slotsVal
                            FarCntS2.valrevexDisableText = slotsVal
                        End If

                        ' The mode, status and receive views are derived again after the flags
                        ' change. Rcv_TextChanged runs last so that it reads RcvS's updated
                        ' disable flag.
                        Me.ModeS_Changed(Me.ModeS, Nothing)
                        Me.StatusS_TextChanged(Nothing, Nothing)
                        Me.Rcv_TextChanged(Me.RcvS, Nothing)
                    End If
                End If
            End If
        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".SlotS_Changed")
        End Try
    End Sub

    ''' <summary>
    ''' Check Slot R dropdown has value "-" and sets necessary things then
    ''' </summary>
    Private Sub SlotR_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same rules as SlotS_Changed, for port R: "-" disables its fields, and an empty text is
        ' ignored.
        Try
            If Not Me.Unit Is Nothing Then
                If Not SlotR Is Nothing Then
                    If SlotR.Text <> "" Then
                        Dim slotrVal As Boolean = SlotR.Text = "-"
                        StatusR.valrevexDisableText = slotrVal
                        OutputR.valrevexDisableText = slotrVal
                        VtR.valrevexDisableText = slotrVal
                        XmtR.valrevexDisableText = slotrVal
                        RcvR.valrevexDisableText = slotrVal
                        ThreshR.valrevexDisableText = slotrVal
                        ' As for port S, this group is only disabled here and is never re-enabled
                        ' in this method.
                        If slotrVal Then
                            PriorityR.valrevexDisableText = slotrVal
                            ForceR.valrevexDisableText = slotrVal
                            SoyR.valrevexDisableText = slotrVal
                            LocBerR.valrevexDisableText = slotrVal
                            LocCntR.valrevexDisableText = slotrVal
                            FarBerR.valrevexDisableText = slotrVal
                            FarCntR.valrevexDisableText = slotrVal
                            LocBerR2.valrevexDisableText = slotrVal
                            LocCntR2.valrevexDisableText = slotrVal
                            FarBerR2.valrevexDisableText = slotrVal
                            FarCntR2.valrevexDisableText = slotrVal
                        End If

                        ' The mode, status and receive views are refreshed again, with Rcv last so
                        ' that it sees RcvR's new disable flag.
                        Me.ModeR_Changed(Me.ModeR, Nothing)
                        Me.StatusR_TextChanged(Nothing, Nothing)
                        Me.Rcv_TextChanged(Me.RcvR, Nothing)
                    End If
                End If
            End If
        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".SlotR_Changed")
        End Try
    End Sub

    ''' <summary>
    ''' Check Slot Q dropdown has value "-" and sets necessary things then
    ''' </summary>
    Private Sub SlotQ_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same rules as SlotS_Changed, for port Q: "-" disables its fields, and an empty text is
        ' ignored.
        Try
            If Not Me.Unit Is Nothing Then
                If Not SlotQ Is Nothing Then
                    If SlotQ.Text <> "" Then
                        Dim slotqVal As Boolean = SlotQ.Text = "-"
                        StatusQ.valrevexDisableText = slotqVal
                        OutputQ.valrevexDisableText = slotqVal
                        VtQ.valrevexDisableText = slotqVal
                        XmtQ.valrevexDisableText = slotqVal
                        RcvQ.valrevexDisableText = slotqVal
                        ThreshQ.valrevexDisableText = slotqVal
                        ' This group is only switched to disabled; a real slot value leaves these
                        ' fields as they were.
                        If slotqVal Then
                            PriorityQ.valrevexDisableText = slotqVal
                            ForceQ.valrevexDisableText = slotqVal
                            SoyQ.valrevexDisableText = slotqVal
                            LocBerQ.valrevexDisableText = slotqVal
                            LocCntQ.valrevexDisableText = slotqVal
                            FarBerQ.valrevexDisableText = slotqVal
                            FarCntQ.valrevexDisableText = slotqVal
                            LocBerQ2.valrevexDisableText = slotqVal
                            LocCntQ2.valrevexDisableText = slotqVal
                            FarBerQ2.valrevexDisableText = slotqVal
                            FarCntQ2.valrevexDisableText = slotqVal
                        End If
                        ' The dependent views are refreshed again, with Rcv last so that it sees
                        ' RcvQ's new disable flag.
                        Me.ModeQ_Changed(Me.ModeQ, Nothing)
                        Me.StatusQ_TextChanged(Nothing, Nothing)
                        Me.Rcv_TextChanged(Me.RcvQ, Nothing)
                    End If
                End If
            End If
        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".SlotQ_Changed")
        End Try
    End Sub

#End Region
End Class
