' Drives the screen for a unit with one or two channels. When a unit is assigned, its display
' option and version decide which channel, signalling, addressing and test controls are enabled,
' and the channel texts decide which fields show disabled text. The Unit setter runs a fixed
' order: hide the panel, adjust the controls, set the Digital loopback filter, pass the unit to
' the base class, then reapply the channel and address state. The local flag copied from the unit
' is shared by the channel handlers and the loopback logic. UpdateLoopbacks keeps the two loopback
' combos consistent, and ConfigureDone and Cancel restore their visibility.
Imports VALREVEX.Service.Extensions

<CLSCompliant(False)> _
Public Partial Class _4WVF
    Inherits UnitBaseControl

    ''' <summary>
    ''' Starts True and is overwritten from IsLocal on each non-Nothing unit; the channel handlers
    ''' and UpdateLoopbacks read it, so it must be set before they run.
    ''' </summary>
    Private m_Local As Boolean = True
    ''' <summary>
    ''' Version threshold compared with the unit's version: at 38 or above, an option 4 unit keeps
    ''' Digital loopback and gets the addressable group.
    ''' </summary>
    Private m_ver206 As Short = 38

    ''' <summary>
    ''' Each control must exist before it is passed to AddDpControl, so these calls follow
    ''' InitializeComponent.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Every call passes 0 as the second argument; a control placed in the designer but not
        ' listed here is never passed to AddDpControl.
        AddDpControl(UnitStatus, 0)
        AddDpControl(UnitTemperature, 0)

        AddDpControl(Rack, 0)
        AddDpControl(Shelf, 0)
        AddDpControl(Slot, 0)

        AddDpControl(SignallingType, 0)
        AddDpControl(E_Status1, 0)
        AddDpControl(M_Status1, 0)
        AddDpControl(RcvLevel1, 0)
        AddDpControl(XmtLevel1, 0)
        AddDpControl(Access1, 0)
        AddDpControl(XmtSigTestMode1, 0)
        AddDpControl(RcvSigTestMode1, 0)
        AddDpControl(cbLoopback, 0)
        AddDpControl(Channel1, 0)

        AddDpControl(E_Status2, 0)
        AddDpControl(M_Status2, 0)
        AddDpControl(RcvLevel2, 0)
        AddDpControl(XmtLevel2, 0)
        AddDpControl(Access2, 0)
        AddDpControl(XmtSigTestMode2, 0)
        AddDpControl(RcvSigTestMode2, 0)
        AddDpControl(cbLoopback2, 0)
        AddDpControl(Channel2, 0)

        'Addressable group
        AddDpControl(Addressable, 0)
        ' The Addressable check box is listed with its three address fields, whose disabled-text
        ' state CheckAddressableFields later drives from it.
        AddDpControl(FarAddress, 0)
        AddDpControl(MyAddress, 0)
        AddDpControl(RcvdAddress, 0)

        'All labels group
        AddDpControl(lblAccess, 0)
        AddDpControl(lblCh1M, 0)
        AddDpControl(lblCh1TS, 0)
        AddDpControl(lblCh1VF, 0)
        AddDpControl(lblChannel1, 0)
        AddDpControl(lblCh2M, 0)
        AddDpControl(lblCh2TS, 0)
        AddDpControl(lblCh2VF, 0)
        AddDpControl(lblChannel2, 0)
        AddDpControl(lblE_Status, 0)
        AddDpControl(lblFarAddress, 0)
        AddDpControl(lblLoopback, 0)
        AddDpControl(lblM_Status, 0)
        AddDpControl(lblMyAddress, 0)
        AddDpControl(lblRack, 0)
        AddDpControl(lblRcvdAddress, 0)
        AddDpControl(lblRcvLevel, 0)
        AddDpControl(lblRcvSigTestMode, 0)
        AddDpControl(lblShelf, 0)
        AddDpControl(lblSignallingType, 0)
        AddDpControl(lblSlot, 0)
        AddDpControl(lblUnitStatus, 0)
        AddDpControl(lblUnitTemperature, 0)
        AddDpControl(lblXmtLevel, 0)
        AddDpControl(lblXmtSigTestMode, 0)

        ' NeedClearTest and clrSigTest are registered like the others; NeedClrTest_TextChanged
        ' switches between clrSigTest and the signalling test mode controls based on
        ' NeedClearTest's text.
        AddDpControl(NeedClearTest, 0)
        AddDpControl(clrSigTest, 0)

    End Sub

    ''' <summary>
    ''' The getter only defers to the base; all screen preparation happens in the setter, before and
    ''' after the base assignment.
    ''' </summary>
    <CLSCompliant(False)> _
    Protected Overrides Property Unit() As Global.VALREVEX.Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal value As Global.VALREVEX.Service.Data.IUnit)
            Try
                ' The panel stays hidden while controls are reconfigured; the Finally block shows
                ' it again only when a unit was given.
                lblUnitName.Text = "Unit loading..."

                MainPanel.Visible = False

                ' Reset the loopback swap that UpdateLoopbacks may have left from the previous
                ' unit: both combos shown, both Digital labels hidden.
                cbLoopback.Visible = True
                cbLoopback2.Visible = True

                Loopback.Visible = False
                Loopback2.Visible = False

                ' -1 marks an unknown version, so a Nothing unit always falls below the threshold
                ' in the checks further down.
                Dim version As Short = -1
                Dim pvOptionCode As Byte = 0
                If Not value Is Nothing Then

                    version = value.Version
                    m_Local = value.IsLocal

                    pvOptionCode = value.DisplayOption

                    ' Only these seven option codes change enabled states; any other code leaves
                    ' every control as the previous unit left it. Each routine sets only the
                    ' controls it names, so untouched controls also carry over.
                    Select Case pvOptionCode

                        ' Option 4 is the only case that takes the version, because its
                        ' addressable group depends on it.
                        Case 4
                            AdjustControlsFor04(version)
                        Case 5
                            AdjustControlsFor05()
                        Case 6
                            AdjustControlsFor06()
                        Case 7
                            AdjustControlsFor07()
                        Case 14
                            AdjustControlsFor14()
                        Case 15
                            AdjustControlsFor15()
                        Case 26
                            AdjustControlsFor26()

                    End Select

                End If

                ' The Digital loopback choice is kept only for option 4 units at version 38 or
                ' newer. Every other option, and a Nothing unit (version still -1), has it
                ' removed. It is set before MyBase.Unit, which fills the lists on an awake screen.
                If version < m_ver206 OrElse pvOptionCode <> 4 Then
                    cbLoopback.ValueToRemoveInNms = "Digital"
                    cbLoopback2.ValueToRemoveInNms = "Digital"
                Else
                    ' For example, option 4 at version 40 passes the threshold test (40 >= 38), so
                    ' nothing is removed and Digital stays selectable on both channels.
                    cbLoopback.ValueToRemoveInNms = ""
                    cbLoopback2.ValueToRemoveInNms = ""
                End If

                MyBase.Unit = value

                ' Exit Try still runs the Finally block, so a Nothing unit leaves the panel hidden
                ' and skips the refresh below.
                If value Is Nothing Then Exit Try

                ' The handlers are called directly because m_Local may have changed with the new
                ' unit while the channel text did not, in which case no TextChanged event would
                ' fire. Channel2_TextChanged has no handler of its own, so its errors land in the
                ' Catch below as "Unit set".
                Channel1_TextChanged(Nothing, Nothing)
                Channel2_TextChanged(Nothing, Nothing)

                ' Same condition under which AdjustControlsFor04 enabled the address controls; for
                ' every other unit the address fields are not recomputed here.
                If version >= m_ver206 AndAlso pvOptionCode = 4 Then
                    CheckAddressableFields()
                End If

            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                MainPanel.Visible = Not value Is Nothing
            End Try
        End Set
    End Property

    ''' <summary>
    ''' After a configure finishes, the loopback controls go back to their default layout, undoing
    ''' any Digital swap made while editing.
    ''' </summary>
    <CLSCompliant(False)> _
    Protected Overrides Sub ConfigureDone(ByVal Result As ConfigureResult)
        Try
            MyBase.ConfigureDone(Result)

            cbLoopback2.Visible = True
            cbLoopback.Visible = True

            Loopback2.Visible = False
            Loopback.Visible = False


        Catch ex As Exception
            TransferError(ex, Me.Name & ".Configure")
        End Try
    End Sub

    ''' <summary>
    ''' Undo restores the default loopback layout in the same way, because the cancelled edits no
    ''' longer justify a hidden combo.
    ''' </summary>
    Protected Overrides Sub Cancel()
        Try
            MyBase.Cancel()

            cbLoopback2.Visible = True
            cbLoopback.Visible = True

            Loopback2.Visible = False
            Loopback.Visible = False

        Catch ex As Exception
            TransferError(ex, Me.Name & ".Undo")
        End Try
    End Sub

    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            ' And binds tighter than OrElse, so this reads (Not UnitIsLocal And Rack.IsEdited)
            ' OrElse Shelf.IsEdited OrElse Slot.IsEdited. A Rack edit prompts only on a non-local
            ' unit, while a Shelf or Slot edit prompts either way.
            If Not UnitIsLocal And Rack.IsEdited OrElse Shelf.IsEdited OrElse Slot.IsEdited Then
                Dim caption As String, message As String
                caption = "Configure Rack, Shelf, Slot"
                message = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                message += "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                message += "You will not be able to Undo last changes. Proceed?"
                ' OK keeps Cancel unchanged and asks for the physical location update. Cancel
                ' stops the configure and clears the update flag.
                If MsgBox(message, MsgBoxStyle.Critical Or MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, caption) = MsgBoxResult.Ok Then
                    'Configure Unit and Update Physical Location
                    UpdatePhysLocation = True
                Else
                    'Cancel Configure
                    Cancel = True
                    ' When no location field is edited, neither ByRef flag is touched and the
                    ' caller's values stand.
                    UpdatePhysLocation = False
                End If
            End If
        Catch ex As Exception
            ' On any error, the configure is allowed to proceed and no location update is
            ' requested, whatever the flags held before.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

    'A series of procedures to handle Enabled Features
    Private Sub AdjustControlsFor04(ByVal UnitMicroVersion As Int16)
        ' Option 4 is single channel with no signalling: channel B, signalling setup and the
        ' signalling monitor are all disabled. Errors are swallowed, so a failure part way leaves
        ' the remaining controls unchanged.
        Try
            lblChannel2.Enabled = False
            DisableCtrlAndColor(Channel2)

            grbSignallingSetup.Enabled = False
            DisableCtrlAndColor(SignallingType)


            'grbVFSetup
            lblCh2VF.Enabled = False
            DisableCtrlAndColor(XmtLevel2)
            DisableCtrlAndColor(RcvLevel2)



            'grbTestSetup
            lblCh2TS.Enabled = False
            DisableCtrlAndColor(Access2)
            DisableCtrlAndColor(cbLoopback2)
            lblXmtSigTestMode.Enabled = False
            lblRcvSigTestMode.Enabled = False
            DisableCtrlAndColor(XmtSigTestMode1)
            DisableCtrlAndColor(RcvSigTestMode1)
            DisableCtrlAndColor(XmtSigTestMode2)
            DisableCtrlAndColor(RcvSigTestMode2)

            'grbSignallingMonitor
            grbSignallingMonitor.Enabled = False
            lblE_Status.Text = "E Lead"
            lblM_Status.Text = "M Lead"
            E_Status1.FormatToType = valrevexLabel.FormatType.Hexadecimal
            M_Status1.FormatToType = valrevexLabel.FormatType.Hexadecimal
            DisableCtrlAndColor(E_Status1)
            DisableCtrlAndColor(E_Status2)
            DisableCtrlAndColor(M_Status1)
            DisableCtrlAndColor(M_Status2)

            Dim pvEnable As Boolean

            ' A negative version means the unit reported none, and the addressing group is simply
            ' disabled. Otherwise, for example, version 37 gives 37 >= 38 = False and greys the
            ' address fields, while version 38 enables them.
            If UnitMicroVersion >= 0 Then
                pvEnable = UnitMicroVersion >= m_ver206
                grbBC96Setup.Enabled = pvEnable
                If pvEnable Then
                    Addressable.Enabled = True
                    MyAddress.Enabled = True
                    FarAddress.Enabled = True
                    RcvdAddress.Enabled = True
                Else
                    DisableCtrlAndColor(Addressable)
                    DisableCtrlAndColor(MyAddress)
                    DisableCtrlAndColor(FarAddress)
                End If
            Else
                grbBC96Setup.Enabled = False
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Single channel with signalling: channel A's signalling test modes and monitor are enabled,
    ''' and everything for channel B is greyed.
    ''' </summary>
    Private Sub AdjustControlsFor05()
        Try
            lblChannel2.Enabled = False
            DisableCtrlAndColor(Channel2)

            grbSignallingSetup.Enabled = True
            SignallingType.Enabled = True

            'grbVFSetup
            lblCh2VF.Enabled = False
            DisableCtrlAndColor(XmtLevel2)
            DisableCtrlAndColor(RcvLevel2)


            'grbBC96Setup
            grbBC96Setup.Enabled = False
            DisableCtrlAndColor(Addressable)
            DisableCtrlAndColor(MyAddress)
            DisableCtrlAndColor(FarAddress)


            'grbTestSetup
            lblCh2TS.Enabled = False
            DisableCtrlAndColor(Access2)
            DisableCtrlAndColor(cbLoopback2)
            lblXmtSigTestMode.Enabled = True
            lblRcvSigTestMode.Enabled = True
            XmtSigTestMode1.Enabled = True
            RcvSigTestMode1.Enabled = True
            DisableCtrlAndColor(XmtSigTestMode2)
            DisableCtrlAndColor(RcvSigTestMode2)

            'grbSignallingMonitor
            grbSignallingMonitor.Enabled = True

            lblE_Status.Text = "E Lead"
            lblM_Status.Text = "M Lead"

            lblCh2M.Enabled = False

            E_Status1.FormatToType = valrevexLabel.FormatType.Hexadecimal
            M_Status1.FormatToType = valrevexLabel.FormatType.Hexadecimal
            DisableCtrlAndColor(E_Status2)
            DisableCtrlAndColor(M_Status2)

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Makes the same control settings as AdjustControlsFor05.
    ''' </summary>
    Private Sub AdjustControlsFor06()
        Try
            lblChannel2.Enabled = False
            DisableCtrlAndColor(Channel2)

            grbSignallingSetup.Enabled = True
            SignallingType.Enabled = True

            'grbVFSetup
            lblCh2VF.Enabled = False
            DisableCtrlAndColor(XmtLevel2)
            DisableCtrlAndColor(RcvLevel2)

            'grbBC96Setup
            grbBC96Setup.Enabled = False
            DisableCtrlAndColor(Addressable)
            DisableCtrlAndColor(MyAddress)
            DisableCtrlAndColor(FarAddress)

            'grbTestSetup
            lblCh2TS.Enabled = False
            DisableCtrlAndColor(Access2)
            DisableCtrlAndColor(cbLoopback2)
            lblXmtSigTestMode.Enabled = True
            lblRcvSigTestMode.Enabled = True
            XmtSigTestMode1.Enabled = True
            RcvSigTestMode1.Enabled = True
            DisableCtrlAndColor(XmtSigTestMode2)
            DisableCtrlAndColor(RcvSigTestMode2)

            'grbSignallingMonitor
            grbSignallingMonitor.Enabled = True

            lblE_Status.Text = "E Lead"
            lblM_Status.Text = "M Lead"

            lblCh2M.Enabled = False
            E_Status1.FormatToType = valrevexLabel.FormatType.Hexadecimal
            M_Status1.FormatToType = valrevexLabel.FormatType.Hexadecimal
            DisableCtrlAndColor(E_Status2)
            DisableCtrlAndColor(M_Status2)

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Like AdjustControlsFor05, but the monitor rows are relabelled as transmit and receive
    ''' signalling, shown unformatted instead of hexadecimal, and all four status texts are blanked.
    ''' </summary>
    Private Sub AdjustControlsFor07()
        Try
            lblChannel2.Enabled = False
            DisableCtrlAndColor(Channel2)

            grbSignallingSetup.Enabled = True
            SignallingType.Enabled = True

            'grbVFSetup
            lblCh2VF.Enabled = False
            DisableCtrlAndColor(XmtLevel2)
            DisableCtrlAndColor(RcvLevel2)

            'grbBC96Setup
            grbBC96Setup.Enabled = False
            DisableCtrlAndColor(Addressable)
            DisableCtrlAndColor(MyAddress)
            DisableCtrlAndColor(FarAddress)

            'grbTestSetup
            lblCh2TS.Enabled = False
            DisableCtrlAndColor(Access2)
            DisableCtrlAndColor(cbLoopback2)
            lblXmtSigTestMode.Enabled = True
            lblRcvSigTestMode.Enabled = True
            XmtSigTestMode1.Enabled = True
            RcvSigTestMode1.Enabled = True
            DisableCtrlAndColor(XmtSigTestMode2)
            DisableCtrlAndColor(RcvSigTestMode2)

            'grbSignallingMonitor
            grbSignallingMonitor.Enabled = True
            lblCh2M.Enabled = False

            lblE_Status.Text = "XMT Signaling"
            lblM_Status.Text = "RCV Signaling"
            E_Status1.FormatToType = valrevexLabel.FormatType.None
            M_Status1.FormatToType = valrevexLabel.FormatType.None
            DisableCtrlAndColor(E_Status2)
            DisableCtrlAndColor(M_Status2)
            E_Status1.Text = ""
            M_Status1.Text = ""
            E_Status2.Text = ""
            M_Status2.Text = ""


        Catch
        End Try

    End Sub


    ''' <summary>
    ''' Two channels without signalling. The signalling test mode controls are only set to disabled,
    ''' not greyed, and their labels are left in whatever state they already had.
    ''' </summary>
    Private Sub AdjustControlsFor14()
        Try
            lblChannel2.Enabled = True
            Channel2.Enabled = True

            grbSignallingSetup.Enabled = False
            DisableCtrlAndColor(SignallingType)

            'grbVFSetup
            lblCh2VF.Enabled = True
            XmtLevel2.Enabled = True
            RcvLevel2.Enabled = True

            'grbBC96Setup
            grbBC96Setup.Enabled = False
            DisableCtrlAndColor(Addressable)
            DisableCtrlAndColor(MyAddress)
            DisableCtrlAndColor(FarAddress)

            'grbTestSetup
            lblCh2TS.Enabled = True
            Access2.Enabled = True
            cbLoopback2.Enabled = True
            ' These lines use Enabled alone, so any grey back colour a previous option applied
            ' through DisableCtrlAndColor remains.
            XmtSigTestMode1.Enabled = False
            XmtSigTestMode2.Enabled = False
            RcvSigTestMode1.Enabled = False
            RcvSigTestMode2.Enabled = False

            'grbSignallingMonitor
            grbSignallingMonitor.Enabled = False
            lblE_Status.Text = "E Lead"
            lblM_Status.Text = "M Lead"

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Two channels with full signalling, test and monitor controls; the addressing group stays
    ''' disabled. Re-enabled controls get Enabled = True only, with no back colour reset.
    ''' </summary>
    Private Sub AdjustControlsFor15()
        Try
            lblChannel2.Enabled = True
            Channel2.Enabled = True

            grbSignallingSetup.Enabled = True
            SignallingType.Enabled = True
            lblSignallingType.Enabled = True

            'grbVFSetup
            lblCh2VF.Enabled = True
            XmtLevel2.Enabled = True
            RcvLevel2.Enabled = True

            'grbBC96Setup
            grbBC96Setup.Enabled = False
            DisableCtrlAndColor(Addressable)
            DisableCtrlAndColor(MyAddress)
            DisableCtrlAndColor(FarAddress)


            'grbTestSetup
            lblCh2TS.Enabled = True
            Access2.Enabled = True
            cbLoopback2.Enabled = True
            lblXmtSigTestMode.Enabled = True
            lblRcvSigTestMode.Enabled = True
            XmtSigTestMode1.Enabled = True
            XmtSigTestMode2.Enabled = True
            RcvSigTestMode1.Enabled = True
            RcvSigTestMode2.Enabled = True

            'grbSignallingMonitor
            grbSignallingMonitor.Enabled = True
            lblE_Status.Text = "E Lead"
            lblM_Status.Text = "M Lead"
            lblCh2M.Enabled = True
            E_Status1.FormatToType = valrevexLabel.FormatType.Hexadecimal
            M_Status1.FormatToType = valrevexLabel.FormatType.Hexadecimal
            E_Status2.Enabled = True
            M_Status2.Enabled = True

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Makes the same settings as AdjustControlsFor15, except that lblSignallingType is not
    ''' touched.
    ''' </summary>
    Private Sub AdjustControlsFor26()
        Try
            lblChannel2.Enabled = True
            Channel2.Enabled = True

            grbSignallingSetup.Enabled = True
            SignallingType.Enabled = True

            'grbVFSetup
            lblCh2VF.Enabled = True
            XmtLevel2.Enabled = True
            RcvLevel2.Enabled = True

            'grbBC96Setup
            grbBC96Setup.Enabled = False
            DisableCtrlAndColor(Addressable)
            DisableCtrlAndColor(MyAddress)
            DisableCtrlAndColor(FarAddress)


            'grbTestSetup
            lblCh2TS.Enabled = True
            Access2.Enabled = True
            cbLoopback2.Enabled = True
            lblXmtSigTestMode.Enabled = True
            lblRcvSigTestMode.Enabled = True
            XmtSigTestMode1.Enabled = True
            XmtSigTestMode2.Enabled = True
            RcvSigTestMode1.Enabled = True
            RcvSigTestMode2.Enabled = True

            'grbSignallingMonitor
            grbSignallingMonitor.Enabled = True
            lblE_Status.Text = "E Lead"
            lblM_Status.Text = "M Lead"
            lblCh2M.Enabled = True
            E_Status1.FormatToType = valrevexLabel.FormatType.Hexadecimal
            M_Status1.FormatToType = valrevexLabel.FormatType.Hexadecimal
            E_Status2.Enabled = True
            M_Status2.Enabled = True

        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Disabling alone leaves a custom back colour in place; setting the system control colour
    ''' makes the greyed state visible. Nothing in this class restores the colour when a control is
    ''' enabled again.
    ''' </summary>
    Private Sub DisableCtrlAndColor(ByVal myControl As Windows.Forms.Control)
        Try
            myControl.Enabled = False
            myControl.BackColor = SystemColors.Control
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Reacts only while the box is enabled, which in this class happens just for option 4 units at
    ''' version 38 or newer.
    ''' </summary>
    Private Sub AlertStatus_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Addressable.CheckedChanged
        Try
            If Addressable.Enabled Then CheckAddressableFields()
        Catch
        End Try
    End Sub

    Private Sub CheckAddressableFields()
        Try
            ' While unchecked, all three address fields get valrevexDisableText and their labels
            ' are disabled.
            MyAddress.valrevexDisableText = Not Addressable.Checked
            FarAddress.valrevexDisableText = Not Addressable.Checked
            RcvdAddress.valrevexDisableText = Not Addressable.Checked
            lblMyAddress.Enabled = Addressable.Checked
            lblFarAddress.Enabled = Addressable.Checked
            lblRcvdAddress.Enabled = Addressable.Checked
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Applies only to local units whose option is above 10. Choosing Digital on one channel hides
    ''' the other channel's combo and shows its Digital label instead. For example, setting channel
    ''' A to Digital hides cbLoopback2, shows Loopback2 and cancels any pending channel B edit.
    ''' Setting channel A back to a non-Digital value shows cbLoopback2 again and changes an
    ''' unedited "Digital" there to "None".
    ''' </summary>
    Private Sub UpdateLoopbacks(ByVal cbEdited As valrevexComboBox, ByVal cbControlled As valrevexComboBox, ByVal lbLoopback As System.Windows.Forms.Label)
        If UnitOption > 10 AndAlso m_Local Then
            'Special handling for Digital Loop
            If cbEdited.IsEdited Then
                Dim pvIsDigital As Boolean = cbEdited.Text = "Digital"
                cbControlled.Visible = Not pvIsDigital
                lbLoopback.Visible = pvIsDigital
                If pvIsDigital Then
                    If cbControlled.IsEdited Then CType(cbControlled, DatapointCustomControl).Cancel()
                Else
                    If Not cbControlled.IsEdited AndAlso cbControlled.Text = "Digital" Then cbControlled.Text = "None"
                End If
            Else
                ' The edited combo is no longer marked as edited, so the other combo is reconciled
                ' with the value channel A now holds.
                If cbControlled.IsEdited Then
                    'revert from digital loop
                    If cbEdited.Text = "Digital" Then
                        ' The other combo's edit is cancelled; if it then differs from a Digital
                        ' channel A, it is forced to read Digital as well.
                        CType(cbControlled, DatapointCustomControl).Cancel()
                        If cbControlled.Text <> cbEdited.Text Then
                            cbControlled.Text = "Digital"
                        End If
                    End If
                ElseIf cbControlled.Text = "Digital" And cbControlled.Text <> cbEdited.Text Then
                    CType(cbControlled, DatapointCustomControl).Cancel()
                    lbLoopback.Visible = False
                    cbControlled.Visible = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The two handlers pass the same pair in opposite roles, so either channel's change can drive
    ''' the other.
    ''' </summary>
    Private Sub cbLoopback_OnCbValueChanged(ByVal cb As valrevexComboBox) Handles cbLoopback.OnCbValueChanged
        Try
            UpdateLoopbacks(cbLoopback, cbLoopback2, Loopback2)
        Catch
        End Try
    End Sub

    Private Sub cbLoopback2_OnCbValueChanged(ByVal cb As valrevexComboBox) Handles cbLoopback2.OnCbValueChanged
        Try
            UpdateLoopbacks(cbLoopback2, cbLoopback, Loopback)
        Catch
        End Try
    End Sub

    Private Sub NeedClrTest_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NeedClearTest.TextChanged
        Try
            ' Empty text changes nothing, so the current visibility stays until a real value
            ' arrives.
            If NeedClearTest.Text = "" Then Exit Try
            ' "-" means normal mode: the signalling test mode controls and their labels are shown.
            ' Any other non-empty text hides them and shows clrSigTest instead.
            Dim isNormalMode As Boolean = NeedClearTest.Text = "-"
            clrSigTest.Visible = Not isNormalMode
            XmtSigTestMode1.Visible = isNormalMode
            XmtSigTestMode2.Visible = isNormalMode
            RcvSigTestMode1.Visible = isNormalMode
            RcvSigTestMode2.Visible = isNormalMode
            lblXmtSigTestMode.Visible = isNormalMode
            lblRcvSigTestMode.Visible = isNormalMode
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The channel is treated as unassigned only for a non-local unit whose channel reads "", "-"
    ''' or "Invalid". In that case the channel A level and test controls get valrevexDisableText.
    ''' </summary>
    Private Sub Channel1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Channel1.TextChanged
        Try
            ' And and Or do not short-circuit here, so all three text comparisons run even for a
            ' local unit, where isNAC is always False.
            Dim isNAC As Boolean = Not m_Local And _
                (Channel1.Text = "" Or _
                Channel1.Text = "-" Or _
                Channel1.Text = "Invalid")

            Access1.valrevexDisableText = isNAC
            XmtSigTestMode1.valrevexDisableText = isNAC
            RcvSigTestMode1.valrevexDisableText = isNAC
            cbLoopback.valrevexDisableText = isNAC
            XmtLevel1.valrevexDisableText = isNAC
            RcvLevel1.valrevexDisableText = isNAC
        Catch e2 As Exception
            TransferError(e2, Me.Name & ".Channel1_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Channel B counterpart of Channel1_TextChanged, with the same unassigned test. It has no Try
    ''' block, so any exception reaches whoever raised the event or called it.
    ''' </summary>
    Private Sub Channel2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Channel2.TextChanged
        Dim isNAC As Boolean = Not m_Local And _
                (Channel2.Text = "" Or _
                Channel2.Text = "-" Or _
                Channel2.Text = "Invalid")

        Access2.valrevexDisableText = isNAC
        XmtSigTestMode2.valrevexDisableText = isNAC
        RcvSigTestMode2.valrevexDisableText = isNAC
        cbLoopback2.valrevexDisableText = isNAC
        XmtLevel2.valrevexDisableText = isNAC
        RcvLevel2.valrevexDisableText = isNAC
    End Sub

End Class
