' The TSYNC_ screen keeps its option fields consistent by switching valrevexDisableText on
' dependent fields whenever a selector's text changes. Each handler reads the selector's numeric
' tag through ValueTag(Text) and compares it with fixed tag numbers. Setting Unit caches the
' allowed tags and values of the shelf force source datapoint, and the drop-down handler later
' filters that list by which input types are not "-". The E1 port handlers run three update
' routines in a fixed order, because the violation update reads the line code disable flag that
' the frame update sets. Each method wraps its body in Try/Catch, and most handlers return early
' while a selector's text is still empty.
Option Explicit On
Imports ValrevexControls
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Partial Public Class TSYNC_
    Inherits UnitBaseControl

#Region "Implementations"

#Region "Properties"

    ''' <summary>
    ''' Setting the unit stores the value in the base class, then looks up the datapoint behind
    ''' ShelfForceSource and caches its allowed tags and values for ShelfForceSource_DropDown. A
    ''' Nothing unit or a missing datapoint leaves the earlier caches untouched.
    ''' </summary>
    <CLSCompliant(False)>
    Protected Overrides Property Unit As IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(value As IUnit)
            Try
                lblUnitName.Text = "Unit loading..."
                MyBase.Unit = value
                If value Is Nothing Then Exit Property

                ' The lookup gets the control's valrevexGrpIndex reduced by one, together with the
                ' control's own datapoint name.
                Dim dp As IDatapoint = Unit.DatapointByName(ShelfForceSource.valrevexGrpIndex - 1, ShelfForceSource.valrevexDpName)
                If Not dp Is Nothing Then
                    m_ForceSourceTags = dp.AllowedTags
                    m_ForceSourceValues = dp.AllowedValues
                End If
            Catch ex As Exception
                ' Failures, including any raised by the base setter, are reported through
                ' TransferError under "Unit set" and are not rethrown.
                TransferError(ex, "Unit set")
            End Try
        End Set
    End Property

#End Region

#Region "Methods"

    ''' <summary>
    ''' Confirmation is asked only when the physical location is being edited: Shelf or Slot is
    ''' edited, or Rack is edited on a unit that is not local. OK sets UpdatePhysLocation and leaves
    ''' Cancel as the caller passed it. Cancel sets Cancel True and clears UpdatePhysLocation. With
    ''' nothing edited, both ByRef flags keep the caller's values.
    ''' </summary>
    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            ' And binds tighter than OrElse, so Rack only counts together with Not UnitIsLocal.
            ' And does not short-circuit, so Rack.IsEdited is read even for a local unit.
            If (Not UnitIsLocal And Rack.IsEdited) OrElse Shelf.IsEdited OrElse Slot.IsEdited Then
                Dim msg As String = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                msg += "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                msg += "You will not be able to Undo last changes. Proceed?"
                If MsgBox(msg, MsgBoxStyle.Critical Or MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If
        Catch
            ' On any exception both flags are forced False, so configuration goes on without
            ' updating the physical location rather than being cancelled.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub
    ''' <summary>
    ''' The selected page is hidden and the wait cursor is shown while SelectedCollectionIndex is
    ''' assigned, and the page is shown again afterwards. A SelectedIndex of -1 makes TabPages throw
    ''' before anything is hidden, and the empty Catch ignores it.
    ''' </summary>
    Private Sub MainTabControl_SelectedIndexChanged(sender As Object, e As EventArgs)
        Try
            Dim SelIndex As Integer = MainTabControl.SelectedIndex
            Dim Selected As TabPage = MainTabControl.TabPages(SelIndex)
            Selected.Visible = False
            Me.Cursor = Cursors.WaitCursor
            SelectedCollectionIndex = SelIndex
            Me.Cursor = Cursors.Default
            Selected.Visible = True
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The input type tag decides which port fields are editable. For example, a TypeA tag of 1
    ''' disables PriorityA, SSMA, ForceSSMA and StatusA. Tag 2 enables all of them except SSMA, and
    ''' tag 3 enables all four.
    ''' </summary>
    Private Sub InputType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TypeA.TextChanged, TypeB.TextChanged, TypeLineLeft.TextChanged, TypeLineRight.TextChanged
        Try
            ' The sender must be a valrevexComboBox; otherwise the cast fails and the empty
            ' Catch leaves every field unchanged.
            Dim cmb As valrevexComboBox = sender
            Dim ComboSelection As Integer = cmb.ValueTag(cmb.Text)
            Select Case cmb.Name
                Case "TypeA"
                    PriorityA.valrevexDisableText = (ComboSelection <= 1)
                    SSMA.valrevexDisableText = (ComboSelection <> 3)
                    ForceSSMA.valrevexDisableText = (ComboSelection <= 1)
                    StatusA.valrevexDisableText = (ComboSelection <= 1)
                Case "TypeB"
                    PriorityB.valrevexDisableText = (ComboSelection <= 1)
                    ' SSMB is enabled for tags 3 and above, so tag 4 enables it too, while SSMA is
                    ' enabled only at tag 3.
                    SSMB.valrevexDisableText = (ComboSelection < 3)
                    ForceSSMB.valrevexDisableText = (ComboSelection <= 1)
                    StatusB.valrevexDisableText = (ComboSelection <= 1)
                    ' TypeBIn_TextChanged writes the same flag from TypeBIn, so whichever handler
                    ' ran last decides whether T4TypePortB is editable.
                    T4TypePortB.valrevexDisableText = (ComboSelection = 4)
                Case "TypeLineLeft"
                    ' Each line timing side enables its SSM and status fields only at tag 2.
                    SSMLineL.valrevexDisableText = (ComboSelection <> 2)
                    StatusLineL.valrevexDisableText = (ComboSelection <> 2)
                Case "TypeLineRight"
                    SSMLineR.valrevexDisableText = (ComboSelection <> 2)
                    StatusLineR.valrevexDisableText = (ComboSelection <> 2)
            End Select
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' ShelfForceSource is editable only when both ShelfClockStatus and OperationMode have tag 1.
    ''' SSMtoL, SSMtoR and their labels also need SSMEnabled checked. For example, clock 1, mode 1
    ''' and unchecked leaves the force source editable but the SSM-to fields disabled.
    ''' </summary>
    Private Sub SSMtoX_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShelfClockStatus.TextChanged, OperationMode.TextChanged, SSMEnabled.CheckedChanged
        Try
            ' While either combo is empty, the earlier enable states are kept.
            If ShelfClockStatus.Text = "" Or OperationMode.Text = "" Then Exit Sub

            Dim enableCtls As Boolean = ((ShelfClockStatus.ValueTag(ShelfClockStatus.Text) = 1) And (OperationMode.ValueTag(OperationMode.Text) = 1))
            ShelfForceSource.valrevexDisableText = Not enableCtls
            enableCtls = enableCtls And SSMEnabled.Checked
            lblSSMtoL.Enabled = enableCtls
            lblSSMtoR.Enabled = enableCtls
            SSMtoL.valrevexDisableText = Not enableCtls
            SSMtoR.valrevexDisableText = Not enableCtls
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The item list is rebuilt from the cached arrays each time the list opens.
    ''' m_ForceSourceValues(i) is shown for m_ForceSourceTags(i), so both arrays must be
    ''' index-aligned. Tags 2 to 5 are offered only when the matching input type is not "-", and any
    ''' other tag is always offered. Without both caches, the existing items stay as they are.
    ''' </summary>
    Private Sub ShelfForceSource_DropDown(sender As Object, e As EventArgs) Handles ShelfForceSource.DropDown
        Try
            If Not m_ForceSourceTags Is Nothing AndAlso Not m_ForceSourceValues Is Nothing Then
                ShelfForceSource.Items.Clear()
                For ixDp As Integer = 0 To m_ForceSourceTags.GetUpperBound(0)
                    Dim AcceptableInput As Boolean = True
                    Select Case m_ForceSourceTags(ixDp)
                        Case 2 ' type A
                            AcceptableInput = (TypeA.Text <> "-")
                        Case 3 ' type B
                            AcceptableInput = (TypeB.Text <> "-")
                        Case 4 ' line timing left
                            AcceptableInput = (TypeLineLeft.Text <> "-")
                        Case 5 ' line timing right
                            AcceptableInput = (TypeLineRight.Text <> "-")
                    End Select
                    ' If the values array is shorter than the tags array, indexing throws after a
                    ' partial list has been built, and the error goes to TransferError.
                    If AcceptableInput Then ShelfForceSource.Items.Add(m_ForceSourceValues(ixDp))
                Next
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ShelfForceSource_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' The payload, SSM and force-SSM fields are editable only at T4 tag 4. Not binds tighter than
    ''' Or, so each expression reads as (T4Type &lt;&gt; 4) Or the extra condition. Port A's SSM is
    ''' also disabled at frame format tag 1. Port B's three fields are also disabled when TypeB has
    ''' tag 4, and its SSM field is also disabled at frame format tag 1.
    ''' </summary>
    Private Sub T4TypePort_SelectedIndexChanged(sender As Object, e As EventArgs) Handles T4TypePortA.TextChanged, T4TypePortB.TextChanged
        Try
            ' The guard tests FormatA and FormatB, while the frame values below are read from
            ' FrameFormatPortA and FrameFormatPortB.
            If FormatA.Text = "" Or FormatB.Text = "" Then Exit Sub
            Dim cmb As valrevexComboBox = sender
            If cmb.Text = "" Then Exit Sub
            Dim T4Type As Integer = cmb.ValueTag(cmb.Text)
            Dim FormatAPort As Integer = FrameFormatPortA.ValueTag(FrameFormatPortA.Text)
            Dim FormatBPort As Integer = FrameFormatPortB.ValueTag(FrameFormatPortB.Text)
            Select Case cmb.Name
                Case "T4TypePortA"
                    T4PayloadPortA.valrevexDisableText = Not T4Type = 4
                    T4SSMPortA.valrevexDisableText = Not T4Type = 4 Or FormatAPort = 1
                    T4ForceSSMPortA.valrevexDisableText = Not T4Type = 4
                Case "T4TypePortB"
                    Dim InputB As Integer = TypeB.ValueTag(TypeB.Text)
                    T4PayloadPortB.valrevexDisableText = Not T4Type = 4 Or InputB = 4
                    T4SSMPortB.valrevexDisableText = Not T4Type = 4 Or InputB = 4 Or FormatBPort = 1
                    T4ForceSSMPortB.valrevexDisableText = Not T4Type = 4 Or InputB = 4
            End Select
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The T4 logic is re-run for the matching port by passing that port's combo as sender, so its
    ''' Name selects the right case.
    ''' </summary>
    Private Sub Format_TextChanged(sender As Object, e As EventArgs) Handles FormatA.TextChanged, FormatB.TextChanged
        Try
            If FormatA.Text = "" Or FormatB.Text = "" Then Exit Sub
            If sender Is FormatA Then
                T4TypePort_SelectedIndexChanged(T4TypePortA, Nothing)
            ElseIf sender Is FormatB Then
                T4TypePort_SelectedIndexChanged(T4TypePortB, Nothing)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CoutEnabled_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CoutEnabled.TextChanged
        Try
            If CoutEnabled.Text = "" Then Exit Sub
            ' TieForceSSM is editable only when CoutEnabled has tag 2.
            TieForceSSM.valrevexDisableText = Not CoutEnabled.ValueTag(CoutEnabled.Text) = 2
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TypeBIn_TextChanged(sender As Object, e As EventArgs) Handles TypeBIn.TextChanged
        Try
            If TypeBIn.Text = "" Then Exit Sub
            Dim PortBInputValue As Integer = TypeBIn.ValueTag(TypeBIn.Text)
            ' This only sets the T4 selector's flag and does not re-run
            ' T4TypePort_SelectedIndexChanged, so the port B T4 fields keep their current state.
            T4TypePortB.valrevexDisableText = PortBInputValue = 4
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The order matters: UpdateE1InterfaceViolationErrors reads
    ''' LineCodePortA.valrevexDisableText, which UpdateE1InterfaceFrameAndLineCode sets first.
    ''' </summary>
    Private Sub PortA_Changed(sender As Object, e As EventArgs) Handles PortAType.TextChanged, PortAOutType.TextChanged
        Try
            ' Nothing is recalculated until both the input and output type have a value.
            If PortAType.Text = "" Or PortAOutType.Text = "" Then Exit Sub
            ' set frame format and line code disabled
            UpdateE1InterfaceFrameAndLineCode(1)
            ' set violation errors disabled
            UpdateE1InterfaceViolationErrors(1)
            ' other e1 controls
            UpdateE1InterfaceOtherControls(1)
        Catch ex As Exception
            ' Errors from this port A handler are tagged ".TypeA" in the report.
            TransferError(ex, Me.Name & ".TypeA")
        End Try
    End Sub

    ''' <summary>
    ''' This mirrors PortA_Changed for port number 2, and the same three-step order is needed for
    ''' the same reason.
    ''' </summary>
    Private Sub PortB_Changed(sender As Object, e As EventArgs) Handles PortBType.TextChanged, PortBOutType.TextChanged
        Try
            If PortBType.Text = "" Or PortBOutType.Text = "" Then Exit Sub
            ' set frame format and line code disabled
            UpdateE1InterfaceFrameAndLineCode(2)
            ' set violation errors disabled
            UpdateE1InterfaceViolationErrors(2)
            ' other e1 controls
            UpdateE1InterfaceOtherControls(2)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".TypeB")
        End Try
    End Sub

    ''' <summary>
    ''' A frame format change affects only the Sa bit, SSMin, FAS errors and status group, not the
    ''' line code or the violation fields.
    ''' </summary>
    Private Sub PortAFormat_Changed(sender As Object, e As EventArgs) Handles FrameFormatPortA.TextChanged
        Try
            If PortAType.Text = "" Or FrameFormatPortA.Text = "" Then Exit Sub
            UpdateE1InterfaceOtherControls(1)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".PortAFormat")
        End Try
    End Sub

    Private Sub PortBFormat_Changed(sender As Object, e As EventArgs) Handles FrameFormatPortB.TextChanged
        Try
            If PortBType.Text = "" Or FrameFormatPortB.Text = "" Then Exit Sub
            UpdateE1InterfaceOtherControls(2)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".PortBFormat")
        End Try
    End Sub

    ''' <summary>
    ''' A line code change re-evaluates only the violation fields, using the new tag and the current
    ''' line code disable flag.
    ''' </summary>
    Private Sub PortALineCode_Changed(sender As Object, e As EventArgs) Handles LineCodePortA.TextChanged
        Try
            If PortAType.Text = "" Or LineCodePortA.Text = "" Then Exit Sub
            UpdateE1InterfaceViolationErrors(1)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".PortALineCode")
        End Try
    End Sub

    Private Sub PortBLineCode_Changed(sender As Object, e As EventArgs) Handles LineCodePortB.TextChanged
        Try
            If PortBType.Text = "" Or LineCodePortB.Text = "" Then Exit Sub
            UpdateE1InterfaceViolationErrors(2)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".PortBLineCode")
        End Try
    End Sub

    ''' <summary>
    ''' Frame format is editable when the input type tag is 3 or the output type tag is 4, and line
    ''' code is also editable at output tag 5. For example, type 1 with output 5 disables frame
    ''' format but enables line code. The violation step then disables both violation fields,
    ''' because the type is not 3.
    ''' </summary>
    Private Sub UpdateE1InterfaceFrameAndLineCode(ByVal portNum As Integer)
        Try
            Dim type As Integer = 0
            Dim outtype As Integer = 0
            Select Case portNum
                Case 1 ' port A
                    type = PortAType.ValueTag(PortAType.Text)
                    outtype = PortAOutType.ValueTag(PortAOutType.Text)
                    ' set frame format and line code disabled
                    FrameFormatPortA.valrevexDisableText = Not (type = 3 Or outtype = 4)
                    LineCodePortA.valrevexDisableText = Not (type = 3 Or outtype = 4 Or outtype = 5)
                Case 2 ' port B
                    type = PortBType.ValueTag(PortBType.Text)
                    outtype = PortBOutType.ValueTag(PortBOutType.Text)
                    ' set frame format and line code disabled
                    FrameFormatPortB.valrevexDisableText = Not (type = 3 Or outtype = 4)
                    LineCodePortB.valrevexDisableText = Not (type = 3 Or outtype = 4 Or outtype = 5)
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".UpdateE1InterfaceFrameAndLineCode")
        End Try
    End Sub

    Private Sub UpdateE1InterfaceViolationErrors(ByVal portNum As Integer)
        Try
            Dim lcValue As Integer = 0
            Select Case portNum
                Case 1 ' port A
                    ' This branch relies on the flag that UpdateE1InterfaceFrameAndLineCode has
                    ' just computed, which is why that routine must run first.
                    If LineCodePortA.valrevexDisableText Then
                        ' line code disabled; violations disabled
                        BPViolationsPortA.valrevexDisableText = True
                        CViolationsPortA.valrevexDisableText = True
                    Else
                        If PortAType.ValueTag(PortAType.Text) = 3 Then
                            ' input type = 1E1; output type is not G.703 2MHZ
                            lcValue = LineCodePortA.ValueTag(LineCodePortA.Text)
                            ' Line code tag 1 keeps the BP violations field and disables the C
                            ' violations field, tag 2 does the reverse, and any other tag enables
                            ' both.
                            BPViolationsPortA.valrevexDisableText = (lcValue = 2)
                            CViolationsPortA.valrevexDisableText = (lcValue = 1)
                        Else
                            BPViolationsPortA.valrevexDisableText = True
                            CViolationsPortA.valrevexDisableText = True
                        End If
                    End If
                Case 2 ' port B
                    If LineCodePortB.valrevexDisableText Then
                        ' line code disabled; violations disabled
                        BPViolationsPortB.valrevexDisableText = True
                        CViolationsPortB.valrevexDisableText = True
                    Else
                        If PortBType.ValueTag(PortBType.Text) = 3 Then
                            ' input type = 1E1; output type is not G.703 2MHZ
                            lcValue = LineCodePortB.ValueTag(LineCodePortB.Text)
                            ' Port B applies the same line code mapping as port A.
                            BPViolationsPortB.valrevexDisableText = (lcValue = 2)
                            CViolationsPortB.valrevexDisableText = (lcValue = 1)
                        Else
                            BPViolationsPortB.valrevexDisableText = True
                            CViolationsPortB.valrevexDisableText = True
                        End If
                    End If
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".UpdateE1InterfaceViolationErrors")
        End Try
    End Sub

    ''' <summary>
    ''' The "disabled" flag is set whenever the input type tag is not 3. The Sa bit and SSMin fields
    ''' are also disabled at frame tag 1. For example, type 3 with frame 1 disables Sa bit and SSMin
    ''' but keeps FAS errors and status editable.
    ''' </summary>
    Private Sub UpdateE1InterfaceOtherControls(ByVal portNum As Integer)
        Try
            Dim disabled As Boolean = False
            Dim frame As Integer = 0
            Select Case portNum
                Case 1 ' port A
                    frame = FrameFormatPortA.ValueTag(FrameFormatPortA.Text)
                    disabled = Not (PortAType.ValueTag(PortAType.Text) = 3)
                    ' residue Sa bits and SSMin disabled if input type <> 1E1 or frame format is unframed
                    SaBitPortA.valrevexDisableText = disabled Or frame = 1
                    SSMinPortA.valrevexDisableText = disabled Or frame = 1
                    ' residue violations and status disabled
                    FASErrorsPortA.valrevexDisableText = disabled
                    StatusPortA.valrevexDisableText = disabled
                Case 2 ' port B
                    frame = FrameFormatPortB.ValueTag(FrameFormatPortB.Text)
                    disabled = Not (PortBType.ValueTag(PortBType.Text) = 3)
                    ' residue Sa bits and SSMin disabled if input type <> 1E1 or frame format is unframed
                    SaBitPortB.valrevexDisableText = disabled Or frame = 1
                    SSMinPortB.valrevexDisableText = disabled Or frame = 1
                    ' residue violations and status disabled
                    FASErrorsPortB.valrevexDisableText = disabled
                    StatusPortB.valrevexDisableText = disabled
            End Select
        Catch ex As Exception
            ' Any exception is reported with this routine's name, and fields set before the
            ' failure keep their new state.
            TransferError(ex, Me.Name & ".UpdateE1InterfaceOtherControls")
        End Try
    End Sub

#End Region

#End Region

End Class
