Imports ValrevexControls
Imports Valrevex.Core.UnitComm
Imports Valrevex.Core.XmlHelper
Imports Valrevex.Core.Extensions
Imports VALREVEX.VALREVEX.VidUtils

Partial Public Class Vid4
    Inherits UnitBaseControl

    ''' <summary>
    ''' This function disables the corresponding valrevexControls in each tab when combobox AssignModeFarEndSB1/2/3/4 and
    ''' the corresponding valrevexControls when combobox AssignModeFarEndMB1/MB2 is changed. 
    ''' </summary>
    ''' <param name="sbIndex">subbaord index. 1 means subboard 1, 2 means subboard 2, etc. 5 means motherboard 1 and 6 means motherboard 2.</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub AssignedModeChanged(sbIndex As Int16)
        ' Indexes 1 to 4 select subboards, and 5 and 6 select motherboards 1 and 2. Any other
        ' value matches no case and changes nothing. An exception in one assignment is swallowed
        ' by the empty Catch, so the assignments after it in that case are left as they were.
        Try
            Select Case sbIndex
                ' The broadcast port is enabled only when Broadcast is selected and the multiplier
                ' is 0 or less. With Broadcast selected and a multiplier of 3 the port stays
                ' disabled; with a multiplier of 0 it is enabled. The multiplier itself is enabled
                ' only while Broadcast is selected.
                Case 1

                    'Disable: FarVnaNumSB, FarVportVnaSB
                    FarVnaNumSB1.valrevexDisableText = (Not CType((Me.rbVnaSB1), RadioButton).Checked)
                    FarVportVnaSB1.valrevexDisableText = (Not CType((Me.rbVnaSB1), RadioButton).Checked)
                    'Disable: FarVportBrdcSB if Broadcast is not selected or mult > 0
                    FarVportBrdcSB1.valrevexDisableText = (Not (CType((Me.rbBroadcastSB1), RadioButton).Checked AndAlso (Decimal.Compare(CType((Me.FarVnaMultSB1), NumericUpDown).Value, 0D) <= 0)))
                    'Enable/disable FarVnaMultSB. Disable this control if Vna or Sb is selected
                    FarVnaMultSB1.valrevexDisableText = (Not CType((Me.rbBroadcastSB1), RadioButton).Checked)

                Case 2

                    'Disable: FarVnaNumSB, FarVportVnaSB
                    FarVnaNumSB2.valrevexDisableText = (Not CType((Me.rbVnaSB2), RadioButton).Checked)
                    FarVportVnaSB2.valrevexDisableText = (Not CType((Me.rbVnaSB2), RadioButton).Checked)
                    'Disable: FarVportBrdcSB if Broadcast is not selected or mult > 0
                    FarVportBrdcSB2.valrevexDisableText = (Not (CType((Me.rbBroadcastSB2), RadioButton).Checked AndAlso (Decimal.Compare(CType((Me.FarVnaMultSB2), NumericUpDown).Value, 0D) <= 0)))
                    'Enable/disable FarVnaMultSB. Disable this control if Vna or Sb is selected
                    FarVnaMultSB2.valrevexDisableText = (Not CType((Me.rbBroadcastSB2), RadioButton).Checked)

                Case 3
                    'Disable: FarVnaNumSB, FarVportVnaSB
                    FarVnaNumSB3.valrevexDisableText = (Not CType((Me.rbVnaSB3), RadioButton).Checked)
                    FarVportVnaSB3.valrevexDisableText = (Not CType((Me.rbVnaSB3), RadioButton).Checked)
                    'Disable: FarVportBrdcSB if Broadcast is not selected or mult > 0
                    FarVportBrdcSB3.valrevexDisableText = (Not (CType((Me.rbBroadcastSB3), RadioButton).Checked AndAlso (Decimal.Compare(CType((Me.FarVnaMultSB3), NumericUpDown).Value, 0D) <= 0)))
                    'Enable/disable FarVnaMultSB. Disable this control if Vna or Sb is selected
                    FarVnaMultSB3.valrevexDisableText = (Not CType((Me.rbBroadcastSB3), RadioButton).Checked)

                Case 4
                    'Disable: FarVnaNumSB, FarVportVnaSB
                    FarVnaNumSB4.valrevexDisableText = (Not CType((Me.rbVnaSB4), RadioButton).Checked)
                    FarVportVnaSB4.valrevexDisableText = (Not CType((Me.rbVnaSB4), RadioButton).Checked)
                    'Disable: FarVportBrdcSB if Broadcast is not selected or mult > 0
                    FarVportBrdcSB4.valrevexDisableText = (Not (CType((Me.rbBroadcastSB4), RadioButton).Checked AndAlso (Decimal.Compare(CType((Me.FarVnaMultSB4), NumericUpDown).Value, 0D) <= 0)))
                    'Enable/disable FarVnaMultSB. Disable this control if Vna or Sb is selected
                    FarVnaMultSB4.valrevexDisableText = (Not CType((Me.rbBroadcastSB4), RadioButton).Checked)

                ' The motherboard cases apply the same three rules as the subboards, on the MB
                ' controls.
                Case 5
                    'Disable: FarVnaNumMB, FarVportVnaMB
                    FarVnaNumMB1.valrevexDisableText = (Not CType((Me.rbVnaMB1), RadioButton).Checked)
                    FarVportVnaMB1.valrevexDisableText = (Not CType((Me.rbVnaMB1), RadioButton).Checked)
                    'Disable: FarVportBrdcMB if Broadcast is not selected or mult > 0
                    FarVportBrdcMB1.valrevexDisableText = (Not (CType((Me.rbBroadcastMB1), RadioButton).Checked AndAlso (Decimal.Compare(CType((Me.FarVnaMultMB1), NumericUpDown).Value, 0D) <= 0)))
                    'Enable/disable FarVnaMultMB. Disable this control if Vna or Sb is selected
                    FarVnaMultMB1.valrevexDisableText = (Not CType((Me.rbBroadcastMB1), RadioButton).Checked)

                Case 6
                    'Disable: FarVnaNumMB, FarVportVnaMB
                    FarVnaNumMB2.valrevexDisableText = (Not CType((Me.rbVnaMB2), RadioButton).Checked)
                    FarVportVnaMB2.valrevexDisableText = (Not CType((Me.rbVnaMB2), RadioButton).Checked)
                    'Disable: FarVportBrdcMB if Broadcast is not selected or mult > 0
                    FarVportBrdcMB2.valrevexDisableText = (Not (CType((Me.rbBroadcastMB2), RadioButton).Checked AndAlso (Decimal.Compare(CType((Me.FarVnaMultMB2), NumericUpDown).Value, 0D) <= 0)))
                    'Enable/disable FarVnaMultMB. Disable this control if Vna or Sb is selected
                    FarVnaMultMB2.valrevexDisableText = (Not CType((Me.rbBroadcastMB2), RadioButton).Checked)

            End Select
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This function show the GroupBox that corresponding to the AssignModeGrBoxSB/MB 
    ''' </summary>
    ''' <param name="myValueTag">the value tag that stores the item property tag.</param>
    ''' <param name="cbAsgnMode">the groupbox needs to be shown or hidden when other asssigned modes are selected.</param>
    ''' <param name="cbEcho">the groupbox needs to be shown or hidden when other asssigned modes are selected.</param>
    ''' <param name="cbDyn">the groupbox needs to be shown or hidden when other asssigned modes are selected.</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub SelectAddrModeGrpBoxToShow(myValueTag As Integer _
                                            , cbAsgnMode As System.Windows.Forms.GroupBox _
                                            , cbEcho As System.Windows.Forms.GroupBox _
                                            , cbDyn As System.Windows.Forms.GroupBox)
        Try
            ' Tags 4, 1 and 2 each show one box, so at most one of the three is visible at a time.
            ' Any other tag, including 0 and 3, hides all three.
            cbAsgnMode.Visible = (myValueTag = 4)
            cbEcho.Visible = (myValueTag = 1)
            cbDyn.Visible = (myValueTag = 2)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This function enables/disables the ModeFarEndPortBrdc() controls when the ModeFarEndMult() value
    ''' is changed Or when it Is initialized. 
    ''' </summary>
    ''' <param name="sender">object that raises the event.</param>
    ''' <param name="e">parameters passed by object to the event.</param>
    ''' <remarks>
    ''' This function is called from the configuration panel properties.
    ''' </remarks>
    Private Sub FarVnaBrdcPortEnable(sender As System.Object, e As System.EventArgs) _
        Handles FarVnaMultMB2.ValueChanged, FarVnaMultSB1.ValueChanged, FarVnaMultSB2.ValueChanged, FarVnaMultSB3.ValueChanged, FarVnaMultSB4.ValueChanged
        Try
            ' DirectCast throws if this handler is wired to anything other than a
            ' valrevexSpinBoxInt. The empty Catch then leaves the port state unchanged.
            Dim sndrVALREVEX As valrevexSpinBoxInt = DirectCast(sender, valrevexSpinBoxInt)

            'Get property Name
            Select Case sndrVALREVEX.Name
                ' The sender is matched by its control name as a literal string, so renaming a
                ' multiplier control in the designer makes this handler do nothing for it.
                Case "FarVnaMultMB1"
                    ' The port is disabled exactly when the multiplier is above 0, so 1 disables
                    ' it and 0 enables it. Only the multiplier is read here; whether Broadcast is
                    ' selected is checked in AssignedModeChanged.
                    FarVportBrdcMB1.valrevexDisableText = (Decimal.Compare(Me.FarVnaMultMB1.Value, 0D) > 0)
                Case "FarVnaMultMB2"
                    FarVportBrdcMB2.valrevexDisableText = (Decimal.Compare(Me.FarVnaMultMB2.Value, 0D) > 0)
                Case "FarVnaMultSB1"
                    FarVportBrdcSB1.valrevexDisableText = (Decimal.Compare(Me.FarVnaMultSB1.Value, 0D) > 0)
                Case "FarVnaMultSB2"
                    FarVportBrdcSB2.valrevexDisableText = (Decimal.Compare(Me.FarVnaMultSB2.Value, 0D) > 0)
                Case "FarVnaMultSB3"
                    FarVportBrdcSB3.valrevexDisableText = (Decimal.Compare(Me.FarVnaMultSB3.Value, 0D) > 0)
                Case "FarVnaMultSB4"
                    FarVportBrdcSB4.valrevexDisableText = (Decimal.Compare(Me.FarVnaMultSB4.Value, 0D) > 0)
            End Select
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This function enables/disables the controls when the Group Enable call back box is changed. 
    ''' </summary>
    ''' <param name="sender">object that raises the event.</param>
    ''' <param name="e">parameters passed by object to the event.</param>
    ''' <remarks>
    ''' This function is called from the configuration panel properties.
    ''' </remarks>
    Private Sub GroupEnabledCheckedChanged(sender As System.Object, e As System.EventArgs) _
        Handles GroupEnabledMB2.CheckedChanged, GroupEnabledSB1.CheckedChanged, GroupEnabledSB2.CheckedChanged, GroupEnabledSB3.CheckedChanged, GroupEnabledSB4.CheckedChanged
        Try
            ' DirectCast requires a valrevexCheckBox sender. Any other type leaves every echo group
            ' as it was.
            Dim sndrVALREVEX As valrevexCheckBox = DirectCast(sender, valrevexCheckBox)

            'Get property Name
            Select Case sndrVALREVEX.Name
                Case "GroupEnabledMB1"
                    ' The echo group is enabled only while its Group Enabled box is checked. A
                    ' checkbox whose name matches none of these strings falls through with no
                    ' effect.
                    EchoGroupMB1.valrevexDisableText = (Not sndrVALREVEX.Checked)
                Case "GroupEnabledMB2"
                    EchoGroupMB2.valrevexDisableText = (Not sndrVALREVEX.Checked)
                Case "GroupEnabledSB1"
                    EchoGroupSB1.valrevexDisableText = (Not sndrVALREVEX.Checked)
                Case "GroupEnabledSB2"
                    EchoGroupSB2.valrevexDisableText = (Not sndrVALREVEX.Checked)
                Case "GroupEnabledSB3"
                    EchoGroupSB3.valrevexDisableText = (Not sndrVALREVEX.Checked)
                Case "GroupEnabledSB4"
                    EchoGroupSB4.valrevexDisableText = (Not sndrVALREVEX.Checked)
            End Select
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This function updates the grbEcho Groupbox.
    ''' </summary>
    ''' <param name="myCheckBox">valrevexCheckBox component when ModeType() = 1 Or 4.</param>
    ''' <param name="mySpinBox">valrevexSpinBoxInt component when ModeType() = 1 Or 4.</param>
    ''' <remarks>
    ''' This function is called from the configuration panel properties.
    ''' </remarks>
    Private Sub UpdateEchoGrbBox(isVisible As Boolean,
                                 myCheckBox As valrevexCheckBox,
                                 mySpinBox As valrevexSpinBoxInt)
        Try
            ' The spin box is enabled only when the group is visible and its checkbox is checked.
            ' When the group is hidden, both are disabled regardless of the checkbox.
            If isVisible Then
                myCheckBox.valrevexDisableText = False
                mySpinBox.valrevexDisableText = Not myCheckBox.Checked
            Else
                myCheckBox.valrevexDisableText = True
                mySpinBox.valrevexDisableText = True
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This function disables the corresponding valrevexControls in each tab when valrevexRadioButton ModeTypeSB1/SB2/SB3/SB4 and
    ''' ModeTypMB1/MB2 is disabled, and calls the AssignedModeChanged function when valrevexRadioButton ModeTypeSB1/SB2/SB3/SB4 and
    ''' ModeTypMB1/MB2 is enabled. 
    ''' </summary>
    ''' <param name="isDisabled">boolean value indicating that the valrevexRadioButton is being disabled.</param>
    ''' <param name="mySubBoardIndex">subboard index associated with ModeTypeSBx and ModeTypeMBx component.</param>
    ''' <param name="myVnaNum">valrevexSpinBoxInt component when AssignModeFarEndSBx/AssignModeFarEndMBx = VNA.</param>
    ''' <param name="myVnaVport">valrevexComboBox component when AssignModeFarEndSBx/AssignModeFarEndMBx = VNA.</param>
    ''' <param name="myBrdcNum">valrevexSpinBoxInt component when AssignModeFarEndSBx/AssignModeFarEndMBx = Broadcast.</param>
    ''' <param name="myBrdcVport">valrevexComboBox component when AssignModeFarEndSBx/AssignModeFarEndMBx = Broadcast.</param>
    ''' <remarks>
    ''' This function is called from the configuration panel properties.
    ''' </remarks>
    Private Sub AssignedModeTypeChanged(isDisabled As Boolean _
                                        , mySubBoardIndex As Short _
                                        , myVnaNum As valrevexSpinBoxInt _
                                        , myVnaVport As ValrevexControls.valrevexComboBox _
                                        , myBrdcNum As valrevexSpinBoxInt _
                                        , myBrdcVport As valrevexComboBox)
        Try
            ' Disabling forces all four far-end fields off, whatever the radio buttons say.
            ' Re-enabling does not use the controls passed in: it recomputes each field from the
            ' radio buttons of the board chosen by mySubBoardIndex, so that index must name the
            ' same board as the controls.
            If isDisabled Then
                myVnaNum.valrevexDisableText = isDisabled
                myVnaVport.valrevexDisableText = isDisabled
                myBrdcNum.valrevexDisableText = isDisabled
                myBrdcVport.valrevexDisableText = isDisabled

            Else
                ' Only the index reaches AssignedModeChanged, which accepts 1 to 6; any other
                ' index leaves all four fields unchanged.
                AssignedModeChanged(mySubBoardIndex)

            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This function will hide or unhide the controls according to the ModeTypDataSBx value.
    ''' </summary>
    ''' <param name="sender">object that raises the event.</param>
    ''' <param name="e">parameters passed by object to the event.</param>
    ''' <remarks>
    ''' This function is called from the configuration panel properties.
    ''' </remarks>
    Private Sub InterfaceTypeChangedDP(sender As System.Object, e As System.EventArgs) _
        Handles InterfaceTypeDataSB1.TextChanged, InterfaceTypeDataSB2.TextChanged, InterfaceTypeDataSB3.TextChanged, InterfaceTypeDataSB4.TextChanged
        Try
            Dim sndrVALREVEX As valrevexLabel = DirectCast(sender, valrevexLabel)

            ' Stays 0 when the label text yields no tag, because the exception from the lookup is
            ' swallowed by the inner Catch.
            Dim intValueTag As Integer = 0

            Try
                intValueTag = sndrVALREVEX.ValueTag(CType(sndrVALREVEX, Label).Text)
            Catch
            End Try

            Dim h As Boolean
            ' Tags 1, 2 and 4 hide the data fields. Any other tag, including 0 from a failed
            ' lookup, shows them: tag 3 shows all thirteen fields, and tag 2 hides all of them.
            If intValueTag = 1 Then
                h = False
            ElseIf ((intValueTag = 2) _
                  Or (intValueTag = 4)) Then
                h = False
            Else
                h = True
            End If

            'Get property Name
            Select Case sndrVALREVEX.Name
                ' Only subboards 1 to 4 are handled here. A sender with any other name, including
                ' a motherboard label, changes nothing.
                Case "InterfaceTypeDataSB1"
                    ' Only visibility is set here. The enabled states set by ParityChanged and
                    ' DataOutChanged are left untouched.
                    CType(BitRateSB1, Control).Visible = h
                    ParitySB1.Visible = h
                    ParityStopBitsSB1.Visible = h
                    CType(ParityErrorCountSB1, Control).Visible = h
                    CType(TimeoutSB1, Control).Visible = h
                    DataOutSB1.Visible = h
                    CType(HoldTimeSB1, Control).Visible = h
                    XmtTestSB1.Visible = h
                    HeadersEnabledSB1.Visible = h
                    CType(EchoVnaSB1, Control).Visible = h
                    CType(EchoVportSB1, Control).Visible = h
                    CType(AgeSB1, Control).Visible = h
                    CType(PeriodSB1, Control).Visible = h
                Case "InterfaceTypeDataSB2"
                    CType(BitRateSB2, Control).Visible = h
                    ParitySB2.Visible = h
                    ParityStopBitsSB2.Visible = h
                    CType(ParityErrorCountSB2, Control).Visible = h
                    CType(TimeoutSB2, Control).Visible = h
                    DataOutSB2.Visible = h
                    CType(HoldTimeSB2, Control).Visible = h
                    XmtTestSB2.Visible = h
                    HeadersEnabledSB2.Visible = h
                    CType(EchoVnaSB2, Control).Visible = h
                    CType(EchoVportSB2, Control).Visible = h
                    CType(AgeSB2, Control).Visible = h
                    CType(PeriodSB2, Control).Visible = h
                Case "InterfaceTypeDataSB3"
                    CType(BitRateSB3, Control).Visible = h
                    ParitySB3.Visible = h
                    ParityStopBitsSB3.Visible = h
                    CType(ParityErrorCountSB3, Control).Visible = h
                    CType(TimeoutSB3, Control).Visible = h
                    DataOutSB3.Visible = h
                    CType(HoldTimeSB3, Control).Visible = h
                    XmtTestSB3.Visible = h
                    HeadersEnabledSB3.Visible = h
                    CType(EchoVnaSB3, Control).Visible = h
                    CType(EchoVportSB3, Control).Visible = h
                    CType(AgeSB3, Control).Visible = h
                    CType(PeriodSB3, Control).Visible = h
                Case "InterfaceTypeDataSB4"
                    CType(BitRateSB4, Control).Visible = h
                    ParitySB4.Visible = h
                    ParityStopBitsSB4.Visible = h
                    CType(ParityErrorCountSB4, Control).Visible = h
                    CType(TimeoutSB4, Control).Visible = h
                    DataOutSB4.Visible = h
                    CType(HoldTimeSB4, Control).Visible = h
                    XmtTestSB4.Visible = h
                    HeadersEnabledSB4.Visible = h
                    CType(EchoVnaSB4, Control).Visible = h
                    CType(EchoVportSB4, Control).Visible = h
                    CType(AgeSB4, Control).Visible = h
                    CType(PeriodSB4, Control).Visible = h
            End Select
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This function will enable ParityErrorCount if Parity becomes enabled.
    ''' </summary>
    ''' <param name="sender">object that raises the event.</param>
    ''' <param name="e">parameters passed by object to the event.</param>
    ''' <remarks>
    ''' This function is called from the configuration panel properties.
    ''' </remarks>
    Private Sub ParityChanged(sender As System.Object, e As System.EventArgs) _
        Handles ParitySB1.TextChanged, ParitySB2.TextChanged, ParitySB3.TextChanged, ParitySB4.TextChanged, ParityMB1.TextChanged, ParityMB2.TextChanged
        Try
            ' DirectCast requires a valrevexComboBox sender. Any other type ends the handler in the
            ' empty Catch with nothing changed.
            Dim sndrVALREVEX As valrevexComboBox = DirectCast(sender, valrevexComboBox)

            Dim intValueTag As Integer = 0


            Try
                intValueTag = sndrVALREVEX.ValueTag(CType(sndrVALREVEX, ComboBox).Text)
            Catch
            End Try


            ' ParityErrorCount is disabled only for tag 1. Every other tag enables it, including 0
            ' when the lookup fails.
            Dim h As Boolean = (intValueTag = 1)


            'Get property Name
            Select Case sndrVALREVEX.Name
                ' This handler also covers both motherboards, unlike DataOutChanged.
                Case "ParitySB1"
                    ParityErrorCountSB1.valrevexDisableText = h
                Case "ParitySB2"
                    ParityErrorCountSB2.valrevexDisableText = h
                Case "ParitySB3"
                    ParityErrorCountSB3.valrevexDisableText = h
                Case "ParitySB4"
                    ParityErrorCountSB4.valrevexDisableText = h
                Case "ParityMB1"
                    ParityErrorCountMB1.valrevexDisableText = h
                Case "ParityMB2"
                    ParityErrorCountMB2.valrevexDisableText = h
            End Select
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This function will enable the HoldTime is DataOut is set to 0 or 3.
    ''' </summary>
    ''' <param name="sender">object that raises the event.</param>
    ''' <param name="e">parameters passed by object to the event.</param>
    ''' <remarks>
    ''' This function is called from the configuration panel properties.
    ''' </remarks>
    Private Sub DataOutChanged(sender As System.Object, e As System.EventArgs) _
        Handles DataOutSB1.TextChanged, DataOutSB2.TextChanged, DataOutSB3.TextChanged, DataOutSB4.TextChanged
        Try
            Dim sndrVALREVEX As valrevexComboBox = DirectCast(sender, valrevexComboBox)

            Dim intValueTag As Integer = 0


            Try
                intValueTag = sndrVALREVEX.ValueTag(CType(sndrVALREVEX, ComboBox).Text)
            Catch
            End Try


            ' HoldTime is disabled for tags 1 and 4 and enabled for every other tag, including 0
            ' when the lookup fails. For example, tag 2 or 3 leaves HoldTime enabled.
            Dim h As Boolean = ((intValueTag = 1) _
                                 Or (intValueTag = 4))


            'Get property Name
            Select Case sndrVALREVEX.Name
                ' Only subboards 1 to 4 are matched; a DataOut control on a motherboard falls
                ' through with no effect.
                Case "DataOutSB1"
                    HoldTimeSB1.valrevexDisableText = h
                Case "DataOutSB2"
                    HoldTimeSB2.valrevexDisableText = h
                Case "DataOutSB3"
                    HoldTimeSB3.valrevexDisableText = h
                Case "DataOutSB4"
                    HoldTimeSB4.valrevexDisableText = h
            End Select
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This function will hide or unhide the corresponding controls according to the ModeTypCIOSBx value.
    ''' </summary>
    ''' <param name="sender">object that raises the event.</param>
    ''' <param name="e">parameters passed by object to the event.</param>
    ''' <remarks>
    ''' This function is called from the configuration panel properties.
    ''' </remarks>
    Private Sub InterfaceTypeChangedCIO(sender As System.Object, e As System.EventArgs) _
        Handles InterfaceTypeCIOSB1.TextChanged, InterfaceTypeCIOSB2.TextChanged, InterfaceTypeCIOSB3.TextChanged, InterfaceTypeCIOSB4.TextChanged
        Try
            Dim deglitchSetupVisible As Boolean = False
            Dim sbPacketStatusVisible As Boolean = False
            ' DirectCast requires a valrevexLabel sender. Any other type ends the handler in the
            ' empty Catch before any visibility is changed.
            Dim sndValrevexLabel As valrevexLabel = DirectCast(sender, valrevexLabel)
            Dim sndValrevexLabelValue As Integer = 0

            Try
                sndValrevexLabelValue = sndValrevexLabel.ValueTag(CType(sndValrevexLabel, Label).Text)
            Catch
            End Try

            ' Tag 2 selects the deglitch setup and tag 4 the packet status. Tag 1, a failed lookup
            ' giving 0, and any other tag hide both, so the two flags are never true together.
            If (sndValrevexLabelValue = 1) Then
                deglitchSetupVisible = False
                sbPacketStatusVisible = False
            ElseIf ((sndValrevexLabelValue = 4) _
                Or (sndValrevexLabelValue = 2)) Then
                deglitchSetupVisible = (sndValrevexLabelValue = 2)
                sbPacketStatusVisible = (sndValrevexLabelValue = 4)
            Else
                deglitchSetupVisible = False
                sbPacketStatusVisible = False
            End If

            'Get property Name
            Select Case sndValrevexLabel.Name

                Case "InterfaceTypeCIOSB1"
                    ' When neither mode applies, only the three group boxes are hidden. The
                    ' ForceIn and ForceOut checkboxes and the LOS labels keep whatever visibility
                    ' they had, and are set again the next time tag 2 or 4 is chosen.
                    If Not deglitchSetupVisible And Not sbPacketStatusVisible Then
                        grbDeglitchSetup1.Visible = False
                        grbSBPacketStatus1.Visible = False
                        grbCctSetup1.Visible = False
                    Else
                        grbDeglitchSetup1.Visible = deglitchSetupVisible
                        grbSBPacketStatus1.Visible = sbPacketStatusVisible
                        ' The circuit setup box is shown for both modes. The ForceIn boxes follow
                        ' tag 2, and the ForceOut boxes and LOS labels follow tag 4.
                        grbCctSetup1.Visible = True
                        CType(ForceInCct1SB1, Control).Visible = deglitchSetupVisible
                        CType(ForceInCct2SB1, Control).Visible = deglitchSetupVisible
                        CType(ForceInCct3SB1, Control).Visible = deglitchSetupVisible
                        CType(ForceInCct4SB1, Control).Visible = deglitchSetupVisible
                        CType(ForceOutCct1SB1, Control).Visible = sbPacketStatusVisible
                        CType(ForceOutCct2SB1, Control).Visible = sbPacketStatusVisible
                        CType(ForceOutCct3SB1, Control).Visible = sbPacketStatusVisible
                        CType(ForceOutCct4SB1, Control).Visible = sbPacketStatusVisible
                        CType(LOSState1SB1, Control).Visible = sbPacketStatusVisible
                        CType(LOSState2SB1, Control).Visible = sbPacketStatusVisible
                        CType(LOSState3SB1, Control).Visible = sbPacketStatusVisible
                        CType(LOSState4SB1, Control).Visible = sbPacketStatusVisible
                        CType(lblLOSStateSB1, Control).Visible = sbPacketStatusVisible
                    End If
                Case "InterfaceTypeCIOSB2"
                    If Not deglitchSetupVisible And Not sbPacketStatusVisible Then
                        grbDeglitchSetup2.Visible = False
                        grbSBPacketStatus2.Visible = False
                        grbCctSetup2.Visible = False
                    Else
                        grbDeglitchSetup2.Visible = deglitchSetupVisible
                        grbSBPacketStatus2.Visible = sbPacketStatusVisible
                        grbCctSetup2.Visible = True
                        CType(ForceInCct1SB2, Control).Visible = deglitchSetupVisible
                        CType(ForceInCct2SB2, Control).Visible = deglitchSetupVisible
                        CType(ForceInCct3SB2, Control).Visible = deglitchSetupVisible
                        CType(ForceInCct4SB2, Control).Visible = deglitchSetupVisible
                        CType(ForceOutCct1SB2, Control).Visible = sbPacketStatusVisible
                        CType(ForceOutCct2SB2, Control).Visible = sbPacketStatusVisible
                        CType(ForceOutCct3SB2, Control).Visible = sbPacketStatusVisible
                        CType(ForceOutCct4SB2, Control).Visible = sbPacketStatusVisible
                        CType(LOSState1SB2, Control).Visible = sbPacketStatusVisible
                        CType(LOSState2SB2, Control).Visible = sbPacketStatusVisible
                        CType(LOSState3SB2, Control).Visible = sbPacketStatusVisible
                        CType(LOSState4SB2, Control).Visible = sbPacketStatusVisible
                        CType(lblLOSStateSB2, Control).Visible = sbPacketStatusVisible
                    End If


                Case "InterfaceTypeCIOSB3"
                    If Not deglitchSetupVisible And Not sbPacketStatusVisible Then
                        grbDeglitchSetup3.Visible = False
                        grbSBPacketStatus3.Visible = False
                        grbCctSetup3.Visible = False
                    Else
                        grbDeglitchSetup3.Visible = deglitchSetupVisible
                        grbSBPacketStatus3.Visible = sbPacketStatusVisible
                        grbCctSetup3.Visible = True
                        CType(ForceInCct1SB3, Control).Visible = deglitchSetupVisible
                        CType(ForceInCct2SB3, Control).Visible = deglitchSetupVisible
                        CType(ForceInCct3SB3, Control).Visible = deglitchSetupVisible
                        CType(ForceInCct4SB3, Control).Visible = deglitchSetupVisible
                        CType(ForceOutCct1SB3, Control).Visible = sbPacketStatusVisible
                        CType(ForceOutCct2SB3, Control).Visible = sbPacketStatusVisible
                        CType(ForceOutCct3SB3, Control).Visible = sbPacketStatusVisible
                        CType(ForceOutCct4SB3, Control).Visible = sbPacketStatusVisible
                        CType(LOSState1SB3, Control).Visible = sbPacketStatusVisible
                        CType(LOSState2SB3, Control).Visible = sbPacketStatusVisible
                        CType(LOSState3SB3, Control).Visible = sbPacketStatusVisible
                        CType(LOSState4SB3, Control).Visible = sbPacketStatusVisible
                        CType(lblLOSStateSB3, Control).Visible = sbPacketStatusVisible

                    End If

                Case "InterfaceTypeCIOSB4"
                    If Not deglitchSetupVisible And Not sbPacketStatusVisible Then
                        grbDeglitchSetup4.Visible = False
                        grbSBPacketStatus4.Visible = False
                        grbCctSetup4.Visible = False
                    Else
                        grbDeglitchSetup4.Visible = deglitchSetupVisible
                        grbSBPacketStatus4.Visible = sbPacketStatusVisible
                        grbCctSetup4.Visible = True
                        CType(ForceInCct1SB4, Control).Visible = deglitchSetupVisible
                        CType(ForceInCct2SB4, Control).Visible = deglitchSetupVisible
                        CType(ForceInCct3SB4, Control).Visible = deglitchSetupVisible
                        CType(ForceInCct4SB4, Control).Visible = deglitchSetupVisible
                        CType(ForceOutCct1SB4, Control).Visible = sbPacketStatusVisible
                        CType(ForceOutCct2SB4, Control).Visible = sbPacketStatusVisible
                        CType(ForceOutCct3SB4, Control).Visible = sbPacketStatusVisible
                        CType(ForceOutCct4SB4, Control).Visible = sbPacketStatusVisible
                        CType(LOSState1SB4, Control).Visible = sbPacketStatusVisible
                        CType(LOSState2SB4, Control).Visible = sbPacketStatusVisible
                        CType(LOSState3SB4, Control).Visible = sbPacketStatusVisible
                        CType(LOSState4SB4, Control).Visible = sbPacketStatusVisible
                        CType(lblLOSStateSB4, Control).Visible = sbPacketStatusVisible
                    End If
            End Select
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This function will enable/disable the UpdatePeriodGrbBox according to the UpdatePeriodicSBx checkbox.
    ''' </summary>
    ''' <param name="sender">object that raises the event.</param>
    ''' <param name="e">parameters passed by object to the event.</param>
    ''' <remarks>
    ''' This function is called from the configuration panel properties.
    ''' </remarks>
    Private Sub UpdatePeriodicCheckedChanged(sender As System.Object, e As System.EventArgs) _
        Handles UpdatePeriodicSB1.CheckedChanged, UpdatePeriodicSB2.CheckedChanged, UpdatePeriodicSB3.CheckedChanged, UpdatePeriodicSB4.CheckedChanged
        Try
            Dim sndrVALREVEX As valrevexCheckBox = DirectCast(sender, valrevexCheckBox)

            ' Nothing changes while this checkbox is disabled, so the period field and its group
            ' box keep the state they had before. They follow the checkbox again only after a
            ' change made while it is enabled.
            If Not (sndrVALREVEX.valrevexDisableText) Then
                Select Case sndrVALREVEX.Name
                    Case "UpdatePeriodicSB1"
                        ' The period field is enabled and the period group box shown together,
                        ' both following the checked state.
                        pUpdatePeriodSB1.valrevexDisableText = (Not sndrVALREVEX.Checked)
                        'Enable/Disable UpdatePeriodGrbBox according to UpdatePeriod checkbox
                        grbUpdatePeriodSB1.Visible = sndrVALREVEX.Checked
                    Case "UpdatePeriodicSB2"
                        pUpdatePeriodSB2.valrevexDisableText = (Not sndrVALREVEX.Checked)
                        'Enable/Disable UpdatePeriodGrbBox according to UpdatePeriod checkbox
                        grbUpdatePeriodSB2.Visible = sndrVALREVEX.Checked
                    Case "UpdatePeriodicSB3"
                        pUpdatePeriodSB3.valrevexDisableText = (Not sndrVALREVEX.Checked)
                        'Enable/Disable UpdatePeriodGrbBox according to UpdatePeriod checkbox
                        grbUpdatePeriodSB3.Visible = sndrVALREVEX.Checked
                    Case "UpdatePeriodicSB4"
                        pUpdatePeriodSB4.valrevexDisableText = (Not sndrVALREVEX.Checked)
                        'Enable/Disable UpdatePeriodGrbBox according to UpdatePeriod checkbox
                        grbUpdatePeriodSB4.Visible = sndrVALREVEX.Checked
                End Select
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes a subboard's periodic update values when its XTime text changes, but only while
    ''' both the combo box and that subboard's update period group box are visible. Hidden boards
    ''' are skipped, so a text change made while hidden is not acted on here.
    ''' </summary>
    Private Sub XTime_TextChanged(sender As System.Object, e As System.EventArgs)
        Try
            Dim sndrVALREVEX As valrevexComboBox = DirectCast(sender, valrevexComboBox)

            ' A hidden XTime combo box never triggers a recompute, even if its group box is
            ' visible.
            If CType(sndrVALREVEX, ValrevexControls.valrevexComboBox).Visible Then
                'Get property Name
                Select Case sndrVALREVEX.Name
                    Case "XTimeSB1"
                        If grbUpdatePeriodSB1.Visible Then
                            ' The argument is the subboard number, 1 to 4, matching the XTime
                            ' control that raised the event.
                            UpdatePeriodicUpdateValues(1)
                        End If
                    Case "XTimeSB2"
                        If grbUpdatePeriodSB2.Visible Then
                            UpdatePeriodicUpdateValues(2)
                        End If
                    Case "XTimeSB3"
                        If grbUpdatePeriodSB3.Visible Then
                            UpdatePeriodicUpdateValues(3)
                        End If
                    Case "XTimeSB4"
                        If grbUpdatePeriodSB4.Visible Then
                            UpdatePeriodicUpdateValues(4)
                        End If
                End Select
            End If
        Catch
        End Try
    End Sub

End Class
