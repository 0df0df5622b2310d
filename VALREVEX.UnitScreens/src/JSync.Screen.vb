' Drives a unit configuration screen by keeping dependent controls enabled, visible or filtered to
' match the choices made in other controls. Most handlers read a combo's text, map it through
' ValueTag to an integer tag, and compare that tag with fixed numbers to set valrevexDisableText
' or Visible on related controls. Assigning Unit caches the shelf force-source datapoint's allowed
' tags and values, which ShelfForceSource_DropDown later filters. ClkokMode is the central switch:
' its handler swaps the SSM controls for the CLKOK ones, then re-runs SSMtoX_Changed and the TypeA
' and TypeB handlers so their disabled states follow the new mode. Errors go to TransferError with
' a context string or are swallowed.
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions
Imports VALREVEX.RTD
Imports VALREVEX.xBase

Partial Public Class JSync : Inherits UnitBaseControl

    ''' <summary>
    ''' MainTabControl stays hidden while the base unit is assigned, and the Finally block shows it
    ''' again only when the new value is not Nothing.
    ''' </summary>
    <CLSCompliant(False)>
    Protected Overrides Property Unit As IUnit
        Get
            Return MyBase.Unit
        End Get
        Set
            Try
                MainTabControl.Visible = False
                lblUnitName.Text = "Unit loading..."
                MyBase.Unit = value
                ' Exit Property still runs the Finally block, so assigning Nothing leaves the tabs
                ' hidden.
                If Unit Is Nothing Then Exit Property
                ' The control's group index is one-based and DatapointByName takes a zero-based
                ' group, so group 1 is looked up as 0. If no datapoint is found, the previously
                ' cached force-source arrays are kept.
                Dim objDpt As IDatapoint = Unit.DatapointByName(ShelfForceSource.valrevexGrpIndex - 1, ShelfForceSource.valrevexDpName)
                If Not objDpt Is Nothing Then
                    m_ForceSourceTags = objDpt.AllowedTags
                    m_ForceSourceValues = objDpt.AllowedValues
                End If
            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                MainTabControl.Visible = (Not value Is Nothing)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Asks for confirmation before a rack, shelf or slot change. OK sets UpdatePhysLocation and
    ''' Cancel sets Cancel. When none of these is edited, both ByRef flags keep whatever the caller
    ''' passed in.
    ''' </summary>
    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            Dim BoxMessage As String
            ' The rack edit counts only for non-local units. Because And does not short-circuit,
            ' Rack.IsEdited is read even for local units.
            If (Not UnitIsLocal And Rack.IsEdited) OrElse Shelf.IsEdited OrElse Slot.IsEdited Then
                BoxMessage = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                BoxMessage &= "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                BoxMessage &= "You will not be able to Undo last changes. Proceed?"
                If MsgBox(BoxMessage, MsgBoxStyle.Question Or MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If
        Catch ex As Exception
            ' On an exception both flags are cleared, so the configuration goes ahead without a
            ' location update.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub
    Private Sub MainTabControl_SelectedIndexChanged(sender As Object, e As System.EventArgs)
        Try
            Dim Index As Integer = MainTabControl.SelectedIndex
            ' The page is hidden and the wait cursor shown while SelectedCollectionIndex is
            ' assigned. The page is shown again afterwards.
            With MainTabControl.TabPages.Item(Index)
                .Visible = False
                Cursor = Cursors.WaitCursor
                SelectedCollectionIndex = Index
                Cursor = Cursors.Default
                .Visible = True
            End With
        Catch
        End Try
    End Sub
    Private Sub TypeA_TextChanged(sender As System.Object, e As System.EventArgs)
        Try
            ' Empty text leaves every dependent control as it was.
            If TypeA.Text = "" Then Exit Sub
            ' Only tag 3 enables the A-side priority, forced BOC and status. Between SSM and CLKOK
            ' bits, ClkokMode picks which one is enabled. Any other tag disables all five.
            Select Case TypeA.ValueTag(TypeA.Text)
                Case 3
                    PriorityA.valrevexDisableText = False
                    SsmA.valrevexDisableText = ClkokMode.Checked
                    ClkokBitsA.valrevexDisableText = (Not ClkokMode.Checked)
                    ForceBocA.valrevexDisableText = False
                    StatusA.valrevexDisableText = False
                Case Else
                    PriorityA.valrevexDisableText = True
                    SsmA.valrevexDisableText = True
                    ClkokBitsA.valrevexDisableText = True
                    ForceBocA.valrevexDisableText = True
                    StatusA.valrevexDisableText = True
            End Select
        Catch ex As Exception
            TransferError(ex, Name & ".TypeA_TextChanged")
        End Try
    End Sub
    Private Sub TypeB_TextChanged(sender As System.Object, e As System.EventArgs)
        Try
            If TypeB.Text = "" Then Exit Sub
            ' Tags 3 and 4 enable priority, forced BOC and status. SsmBC is also enabled for 3 and
            ' 4, but only outside CLKOK mode. ClkokBitsB is enabled only for tags 3 or 5 in CLKOK
            ' mode. For example, tag 5 with CLKOK checked disables priority, enables ClkokBitsB
            ' and disables TypeA.
            Dim Val As Integer = TypeB.ValueTag(TypeB.Text)
            PriorityB.valrevexDisableText = Val < 3 Or Val > 4
            SsmBC.valrevexDisableText = Val < 3 Or Val > 4 Or ClkokMode.Checked
            ClkokBitsB.valrevexDisableText = (Val <> 3 And Val <> 5) Or Not ClkokMode.Checked
            ForceBocB.valrevexDisableText = Val < 3 Or Val > 4
            StatusB.valrevexDisableText = Val < 3 Or Val > 4
            TypeA.valrevexDisableText = (Val = 5)
        Catch ex As Exception
            TransferError(ex, Name & ".TypeB_TextChanged")
        End Try
    End Sub

    Private Sub TypeLine_TextChanged(sender As System.Object, e As System.EventArgs)
        Try
            Dim obj As valrevexComboBox = CType(sender, valrevexComboBox)
            If obj.Text = "" Then Exit Sub
            Dim Val As Integer = obj.ValueTag(obj.Text)
            ' This shared handler dispatches on the control's Name string, so renaming either
            ' combo would stop its update. Tag 2 enables the line's SSM and status controls
            ' outside CLKOK mode, or its CLKOK control in CLKOK mode.
            Select Case obj.Name
                Case "TypeLineLeft"
                    SSMLineL.valrevexDisableText = Val <> 2 Or ClkokMode.Checked
                    StatusLineL.valrevexDisableText = Val <> 2 Or ClkokMode.Checked
                    ClkokL.valrevexDisableText = Val <> 2 Or Not ClkokMode.Checked
                Case "TypeLineRight"
                    SSMLineR.valrevexDisableText = Val <> 2 Or ClkokMode.Checked
                    StatusLineR.valrevexDisableText = Val <> 2 Or ClkokMode.Checked
                    ClkokR.valrevexDisableText = Val <> 2 Or Not ClkokMode.Checked
            End Select
        Catch ex As Exception
            TransferError(ex, Name & ".TypeLine_TextChanged")
        End Try
    End Sub
    Private Sub SSMtoX_Changed(sender As Object, e As System.EventArgs) Handles ShelfClockStatus.TextChanged
        Try
            If ShelfClockStatus.Text = "" Or OperationMode.Text = "" Then Exit Sub
            ' Both shelf clock status and operation mode must carry tag 1 before the force source
            ' and the to-line controls are enabled.
            Dim Enabled As Boolean = (ShelfClockStatus.ValueTag(ShelfClockStatus.Text) = 1) And (OperationMode.ValueTag(OperationMode.Text) = 1)
            ShelfForceSource.valrevexDisableText = Not Enabled
            ' The labels are set first because the combo states below copy their Enabled values.
            ' SSM labels follow SSM mode and CLKOK labels follow CLKOK mode.
            lblSSMtoL.Enabled = Enabled And Not ClkokMode.Checked
            lblSSMtoR.Enabled = lblSSMtoL.Enabled
            SSMtoL.valrevexDisableText = Not lblSSMtoL.Enabled
            SSMtoR.valrevexDisableText = Not lblSSMtoR.Enabled
            lblClkokToL.Enabled = Enabled And ClkokMode.Checked
            lblClkoktoR.Enabled = lblClkokToL.Enabled
            ClkoktoL.valrevexDisableText = Not lblClkokToL.Enabled
            ClkokToR.valrevexDisableText = Not lblClkoktoR.Enabled
        Catch
        End Try
    End Sub
    Private Sub ForceBoc_DropDown(sender As Object, e As System.EventArgs) Handles ForceBocA.DropDown, T4ForceBocPortA.DropDown, T4ForceBocPortB.DropDown
        Try
            Dim obj As valrevexComboBox = CType(sender, valrevexComboBox)
            ' A group index of zero or less leaves the list untouched. Tags and values are paired
            ' by index, and the length of Tags drives the loop.
            If obj.valrevexGrpIndex <= 0 Then Exit Sub
            Dim objDpt As IDatapoint = Unit.DatapointByName(obj.valrevexGrpIndex - 1, obj.valrevexDpName)
            If Not objDpt Is Nothing Then
                Dim Tags() As Byte = objDpt.AllowedTags
                Dim Values() As Object = objDpt.AllowedValues
                Dim DbgSetup As Boolean = False
                ' DbgSetup is true only when the matching format combo has tag 3. For the T4 port
                ' combos it stays false.
                If obj Is ForceBocA Then
                    DbgSetup = (FmtA.ValueTag(FmtA.Text) = 3)
                ElseIf obj Is ForceBocB Then
                    DbgSetup = (FmtB.ValueTag(FmtB.Text) = 3)
                End If
                obj.Items.Clear()
                For i As Integer = 0 To UBound(Tags)
                    ' Zero-tag entries are hidden unless DbgSetup is set. For example, tags
                    ' {0,1,2} without DbgSetup list only the second and third values.
                    If Tags(i) <> 0 Or DbgSetup Then
                        obj.Items.Add(CStr(Values(i)))
                    End If
                Next i
            End If
        Catch
        End Try
    End Sub
    Private Sub cmdReboot_Click(sender As System.Object, e As System.EventArgs) Handles cmdReboot.Click
        Try
            ' This only takes effect if the Reboot combo holds an item whose text is exactly
            ' "Reboot".
            Reboot.SelectedItem = "Reboot"
        Catch
        End Try
    End Sub
    Private Sub lblShelfClockSource_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        Try
            ' Shift must be the only modifier held, because ModifierKeys is compared for equality.
            If e.Button = Windows.Forms.MouseButtons.Right And (Control.ModifierKeys = Keys.Shift) Then ShelfClockEnable.Visible = Not ShelfClockEnable.Visible
        Catch
        End Try
    End Sub
    Private Sub ClkokMode_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ClkokMode.CheckedChanged
        Try
            ' b is True in SSM mode and False in CLKOK mode.
            Dim b As Boolean = Not ClkokMode.Checked
            SsmA.Visible = b
            SsmBC.Visible = b
            ClkokBitsA.Visible = Not b
            ClkokBitsB.Visible = Not b
            TypeLineLeft.valrevexDisableText = ClkokMode.Checked
            TypeLineRight.valrevexDisableText = ClkokMode.Checked
            SSMtoL.Visible = b
            SSMtoR.Visible = b
            lblSSMtoL.Visible = b
            lblSSMtoR.Visible = b
            ClkoktoL.Visible = Not b
            ClkokToR.Visible = Not b
            lblClkokToL.Visible = Not b
            lblClkoktoR.Visible = Not b
            ' Called with Nothing arguments because the handler never reads sender or e.
            SSMtoX_Changed(Nothing, Nothing)
            If b Then lblSSM.Text = "SSM" Else lblSSM.Text = "CLKOK"
            If Not TypeA Is Nothing Then
                If TypeA.Text <> "" Then
                    ' TypeA's tag decides the left-line pair. Tag 2 shows either the SSM control
                    ' or the CLKOK control, and any other tag shows both.
                    Select Case TypeA.ValueTag(TypeA.Text)
                        Case 2
                            SSMLineL.Visible = b
                            ClkokL.Visible = Not b
                        Case Else
                            SSMLineL.Visible = True
                            ClkokL.Visible = True
                    End Select
                End If
            End If
            If Not TypeB Is Nothing Then
                If TypeB.Text <> "" Then
                    Select Case TypeB.ValueTag(TypeB.Text)
                        Case 2
                            SSMLineR.Visible = b
                            ClkokR.Visible = Not b
                        Case Else
                            SSMLineR.Visible = True
                            ClkokR.Visible = True
                    End Select
                    ' A pending TypeB edit is cancelled and its list rebuilt for the new mode, so
                    ' that a type the new mode filters out is not kept.
                    With TypeB
                        If .IsEdited Then
                            CType(TypeB, DatapointCustomControl).Cancel()
                            TypeB_DropDown(TypeB, Nothing)
                        End If
                    End With
                End If
            End If
            ' Re-running the type handlers makes their disabled states use the new ClkokMode
            ' value.
            TypeA_TextChanged(TypeA, Nothing)
            TypeB_TextChanged(TypeB, Nothing)
        Catch ex As Exception
            TransferError(ex, Name & ".ClkokMode_CheckedChanged")
        End Try
    End Sub
    Private Sub ClkokMode_OnCbValueChanged(cb As valrevexCheckBox) Handles ClkokMode.OnCbValueChanged
        Try
            If Not TypeB Is Nothing Then
                If TypeB.Text <> "" Then
                    Dim Val As Integer = TypeB.ValueTag(TypeB.Text)
                    ' This applies only when the user edited the checkbox. A TypeB value that the
                    ' new mode does not offer (4 in CLKOK mode, 5 otherwise) is reset to the first
                    ' item, which mirrors the filter in TypeB_DropDown.
                    If cb.IsEdited Then
                        If ClkokMode.Checked Then
                            If Val = 4 Then TypeB.SelectedIndex = 0
                        Else
                            If Val = 5 Then TypeB.SelectedIndex = 0
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".ClkokMode_OnCbValueChanged")
        End Try
    End Sub
    Private Sub TypeB_DropDown(sender As Object, e As System.EventArgs)
        Try
            If TypeB.valrevexGrpIndex <= 0 Then Exit Sub
            Dim DptTypeBInput As IDatapoint = Unit.DatapointByName(TypeB.valrevexGrpIndex - 1, TypeB.valrevexDpName)
            If Not DptTypeBInput Is Nothing Then
                Dim Tags() As Byte = DptTypeBInput.AllowedTags
                Dim Values() As Object = DptTypeBInput.AllowedValues
                ' Both arrays must be non-null. Because Or does not short-circuit, both null
                ' checks are evaluated.
                If Not (Tags Is Nothing Or Values Is Nothing) Then
                    TypeB.Items.Clear()
                    For i As Integer = 0 To UBound(Tags)
                        ' CLKOK mode drops tag 4 and SSM mode drops tag 5.
                        If ClkokMode.Checked Then
                            If Tags(i) <> 4 Then TypeB.Items.Add(CStr(Values(i)))
                        Else
                            If Tags(i) <> 5 Then TypeB.Items.Add(CStr(Values(i)))
                        End If
                    Next i
                End If
            End If
        Catch
        End Try
    End Sub
    Private Sub ShelfForceSource_DropDown(sender As Object, e As System.EventArgs)
        Try
            ' This uses the arrays cached by the Unit setter rather than querying the datapoint
            ' again.
            If Not m_ForceSourceTags Is Nothing Then
                If Not m_ForceSourceValues Is Nothing Then
                    ShelfForceSource.Items.Clear()
                    For i As Integer = 0 To m_ForceSourceTags.GetUpperBound(0)
                        ' Tags 2 to 5 are offered only when the matching type control is not "-",
                        ' and every other tag is always offered. For example, tags {1,2,4} with
                        ' TypeA set to "-" list only the values for tags 1 and 4.
                        Select Case m_ForceSourceTags(i)
                            Case 2  'TypeA
                                If TypeA.Text <> "-" Then
                                    ShelfForceSource.Items.Add(m_ForceSourceValues(i))
                                End If
                            Case 3  'TypeB
                                If TypeB.Text <> "-" Then
                                    ShelfForceSource.Items.Add(m_ForceSourceValues(i))
                                End If
                            Case 4  'LineDroped Left
                                If TypeLineLeft.Text <> "-" Then
                                    ShelfForceSource.Items.Add(m_ForceSourceValues(i))
                                End If
                            Case 5  'LineDroped Right
                                If TypeLineRight.Text <> "-" Then
                                    ShelfForceSource.Items.Add(m_ForceSourceValues(i))
                                End If
                            Case Else
                                ShelfForceSource.Items.Add(m_ForceSourceValues(i))
                        End Select
                    Next i
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".ShelfForceSource_DropDown")
        End Try
    End Sub
    Private Sub T4TypePort_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        Try

            ' Both formats must be filled in, even though each branch reads only one of them.
            If FormatA.Text = "" Or FormatB.Text = "" Then Exit Sub
            Dim Obj As valrevexComboBox = CType(sender, valrevexComboBox)
            If Obj.Text = "" Then Exit Sub
            Dim Val As Integer = Obj.ValueTag(Obj.Text)
            Dim FmtPd, FmtBid As Integer
            ' Type tag 4 enables the T4 payload. Tag 5 shows the plain payload control in its
            ' place. Forced BOC and BOC need type 4 together with format tag 3, so type 4 with
            ' format 2 enables only the payload.
            Select Case Obj.Name

                Case "T4TypePortA"
                    FmtPd = FormatA.ValueTag(FormatA.Text)
                    T4PayloadPortA.valrevexDisableText = (Val <> 4)
                    PayloadA.Visible = (Val = 5)
                    T4PayloadPortA.Visible = Not PayloadA.Visible
                    T4ForceBocPortA.valrevexDisableText = (Val <> 4) Or (FmtPd <> 3)
                    T4BocPortA.valrevexDisableText = (Val <> 4) Or (FmtPd <> 3)
                Case "T4TypePortB"
                    FmtBid = FormatB.ValueTag(FormatB.Text)
                    T4PayloadPortB.valrevexDisableText = (Val <> 4)
                    PayloadB.Visible = (Val = 5)
                    T4PayloadPortB.Visible = Not PayloadB.Visible
                    T4ForceBocPortB.valrevexDisableText = (Val <> 4) Or (FmtBid <> 3)
                    T4BocPortB.valrevexDisableText = (Val <> 4) Or (FmtBid <> 3)

            End Select
        Catch
        End Try
    End Sub
    Private Sub Format_TextChanged(sender As System.Object, e As System.EventArgs) Handles FormatA.TextChanged, FormatB.TextChanged
        Try
            If FormatA.Text = "" Or FormatB.Text = "" Then Exit Sub
            ' The matching port combo is passed as sender so that the Name dispatch picks the
            ' right branch.
            If sender Is FormatA Then
                T4TypePort_SelectedIndexChanged(T4TypePortA, Nothing)
            ElseIf sender Is FormatB Then
                T4TypePort_SelectedIndexChanged(T4TypePortB, Nothing)
            End If
        Catch

        End Try
    End Sub
    Private Sub CoutEnabled_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        Try
            If CoutEnabled.Text = "" Then Exit Sub
            ' TieForceSSM is enabled only when CoutEnabled carries tag 2.
            TieForceSSM.valrevexDisableText = (CoutEnabled.ValueTag(CoutEnabled.Text) <> 2)
        Catch
        End Try
    End Sub
    Private Sub ForceSsm_DropDown(sender As Object, e As System.EventArgs)
        Try
            Dim obj As valrevexComboBox = CType(sender, valrevexComboBox)
            If obj.valrevexGrpIndex <= 0 Then Exit Sub
            Dim objDpt As IDatapoint = Unit.DatapointByName(obj.valrevexGrpIndex - 1, obj.valrevexDpName)
            If Not objDpt Is Nothing Then
                Dim Tags() As Byte = objDpt.AllowedTags
                Dim Values() As Object = objDpt.AllowedValues
                ' IqlVal stays -1 when IqlVer is empty. Because Byte tags can never equal -1, only
                ' zero-tag entries are then listed.
                Dim IqlVal As Integer = -1
                If IqlVer.Text <> "" Then IqlVal = IqlVer.ValueTag(IqlVer.Text)
                obj.Items.Clear()
                For i As Integer = 0 To UBound(Tags)
                    If Tags(i) = 0 Or Tags(i) = IqlVal Then
                        obj.Items.Add(CStr(Values(i)))
                    End If
                Next i
            End If
        Catch
        End Try
    End Sub
    Private Sub TypeBin_TextChanged(sender As Object, e As System.EventArgs) Handles TypeBin.TextChanged
        Try
            If TypeBin.Text = "" Then Exit Sub
            Dim Val As Integer = TypeBin.ValueTag(TypeBin.Text)
            ' Tags above 3 disable the B port type, and tags above 4 also disable its payload and
            ' BOC controls. Lower tags do not re-enable these, which is left to
            ' T4TypePort_SelectedIndexChanged.
            T4TypePortB.valrevexDisableText = Val > 3
            If Val > 4 Then
                T4PayloadPortB.valrevexDisableText = True
                T4ForceBocPortB.valrevexDisableText = True
                T4BocPortB.valrevexDisableText = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ClkokMd_CheckedChanged(sender As Object, e As System.EventArgs) Handles clkokmd.CheckedChanged
        Try
            ' For non-local units grbIstSetup keeps its current state.
            If Not Unit.IsLocal Then Exit Sub
            grbIstSetup.Enabled = Not clkokmd.Checked
        Catch
        End Try
    End Sub
    Private Sub PortA_Changed(sender As System.Object, e As System.EventArgs) Handles PortAType.TextChanged, PortAOutType.TextChanged
        Try
            If PortAType.Text = "" Or PortAOutType.Text = "" Then Exit Sub
            ' The port number selects the A interface (1) or the B interface (2). The three
            ' updates run in this order on every type or output-type change.
            UpdateT1InterfaceFrameAndLineCode(1)
            UpdateT1InterfaceViolationErrors(1)
            UpdateT1InterfaceOtherControls(1)
        Catch ex As Exception
            TransferError(ex, Name & ".TypeA")
        End Try
    End Sub
    Private Sub PortB_Changed(sender As System.Object, e As System.EventArgs) Handles PortBType.TextChanged, PortBOutType.TextChanged
        Try
            If PortBType.Text = "" Or PortAOutType.Text = "" Then Exit Sub
            UpdateT1InterfaceFrameAndLineCode(2)
            UpdateT1InterfaceViolationErrors(2)
            UpdateT1InterfaceOtherControls(2)
        Catch ex As Exception
            TransferError(ex, Name & ".TypeB")
        End Try
    End Sub
    Private Sub PortAFormat_Changed(sender As System.Object, e As System.EventArgs)
        ' A frame format change refreshes only the other controls, not the frame, line code or
        ' violation settings.
        Try
            If PortAType.Text = "" Or FrameFormatPortA.Text = "" Then Exit Sub
            UpdateT1InterfaceOtherControls(1)
        Catch ex As Exception
            TransferError(ex, Name & ".PortAFormat")
        End Try
    End Sub
    Private Sub PortBFormat_Changed(sender As System.Object, e As System.EventArgs)
        ' This is the port B counterpart of PortAFormat_Changed and passes port number 2.
        Try
            If PortBType.Text = "" Or FrameFormatPortB.Text = "" Then Exit Sub
            UpdateT1InterfaceOtherControls(2)
        Catch ex As Exception
            TransferError(ex, Name & ".PortBFormat")
        End Try
    End Sub
    Private Sub PortALineCode_Changed(sender As System.Object, e As System.EventArgs)
        ' A line code change refreshes only the violation error settings for port A.
        Try
            If PortAType.Text = "" Or LineCodePortA.Text = "" Then Exit Sub
            UpdateT1InterfaceViolationErrors(1)
        Catch ex As Exception
            TransferError(ex, Name & ".PortALineCode")
        End Try
    End Sub
End Class
