' Keeps a unit status screen in step with its bound unit, with incoming alert values and with user
' changes to controls, by switching colours, visibility and the disabled-text state of the
' controls. Alert callbacks store each new value in a field (fail and warning flags for the
' received optic level, an enabled flag for each CBW port), but redraw only when the tab that
' shows it is selected. MainTabControl_SelectedIndexChanged redraws the selected tab from those
' fields, so values that arrive while another tab is open appear once that tab is selected.
' Setting Unit reads the SDH flag, lays out the SONET or SDH VT rows and then runs the tab
' refresh. Each handler sends its exceptions to TransferError with a context string, so one failed
' update leaves the screen running.
#Region " Imports "

Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

#End Region

Partial Public Class Evolution2
    Inherits UnitBaseControl

#Region " Unit "

    ''' <summary>
    ''' Setting a unit shows a loading caption and stores the unit in the base class. For a non-null
    ''' unit it also caches the SDH flag, rebuilds the VT layout and then refreshes the selected
    ''' tab. The Finally block runs on every path, including the early Return for Nothing and any
    ''' exception, so the tabs are hidden exactly when no unit is bound.
    ''' </summary>
    <CLSCompliant(False)> _
    Protected Overrides Property Unit() As IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal value As IUnit)
            Try
                Me.lblUnitName.Text = "Unit loading..."

                ' The base property must hold the new unit before the steps below run, because
                ' they read it back through Me.Unit.
                MyBase.Unit = value

                If value Is Nothing Then Return

                ' m_IsSdh must be set before UpdateSonetSdhView, which reads only this field and
                ' not the unit.
                m_IsSdh = Me.Unit.Sdh


                Me.UpdateSonetSdhView()
                ' The handler is called directly with no sender or event arguments, so that the
                ' tab already on screen is drawn for the new unit without waiting for the user to
                ' change tabs.
                Me.MainTabControl_SelectedIndexChanged(Nothing, Nothing)

            Catch ex As Exception
                Me.TransferError(ex, "Unit set")
            Finally
                Me.MainTabControl.Visible = Not (value Is Nothing)
            End Try
        End Set
    End Property

#Region " Reset Controls "

#End Region

#End Region

#Region " MainTab Changed "

#Region " Controls "

#End Region

#Region " Constants "

#End Region

#Region " Fields "

#End Region

#Region " Properties "

#End Region

#Region " Methods "

    ''' <summary>
    ''' Redraws the selected tab from the cached alarm and CBW fields and records the tab index in
    ''' SelectedCollectionIndex. Only indexes 0 and 1 have drawing steps; any other tab only updates
    ''' the index. The page is hidden during the update so that its controls are not repainted one
    ''' by one.
    ''' </summary>
    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Without a bound unit nothing is drawn, and the cursor and page visibility stay as
            ' they are.
            If Me.Unit Is Nothing Then Return

            Dim pageIndex As Integer = Me.MainTabControl.SelectedIndex
            Dim page As TabPage

            Me.Cursor = Cursors.WaitCursor
            page = Me.MainTabControl.TabPages(pageIndex)
            page.Visible = False

            SelectedCollectionIndex = pageIndex

            Select Case pageIndex
                ' Alerts received while another tab was open did not repaint this tab, so the
                ' optic colour and both ports' disabled state are applied again here. Each
                ' checkbox is passed as the sender because CbwEnable_CheckedChanged takes the port
                ' from its sender.
                Case 0
                    Me.UpdateOpticLevelReceivedBackColor()
                    Me.CbwEnable_CheckedChanged(Me.EnableL, Nothing)
                    Me.CbwEnable_CheckedChanged(Me.EnableR, Nothing)

                Case 1 : Me.UpdateWisVTStatusTestsView()

            End Select

            page.Visible = True
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.TransferError(ex, "MainTab Changed")
        End Try
    End Sub

#End Region

#End Region

#Region " Alarms "

#Region " Optic Level Alarm "

    ''' <summary>
    ''' Alert callback for the optic level warning. CBool accepts a Boolean, a number (zero is
    ''' False) or text such as "True", and anything else throws into the Catch. Index is not used.
    ''' The field is changed and the colour redrawn only when the value differs, and only while tab
    ''' 0 is shown. Otherwise the tab change handler applies it later.
    ''' </summary>
    Public Sub OnOpticLevelAlarmAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Dim value_boolean As Boolean
        Try
            value_boolean = CBool(Value)
            If m_OpticLevelAlarm <> value_boolean Then
                m_OpticLevelAlarm = value_boolean
                If (Me.MainTabControl.SelectedIndex = 0) Then UpdateOpticLevelReceivedBackColor()
            End If
        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".OnOpticLevelAlarmAlert")
        End Try
    End Sub

#End Region

#Region " Optic Level Fail "

    ''' <summary>
    ''' Alert callback for the optic level failure flag, with the same conversion, change check and
    ''' tab 0 condition as the warning callback. The failure flag takes precedence over the warning
    ''' when the colour is chosen.
    ''' </summary>
    Public Sub OnOpticLevelFailAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Dim value_boolean As Boolean
        Try
            value_boolean = CBool(Value)
            If m_OpticLevelFailAlarm <> value_boolean Then
                m_OpticLevelFailAlarm = value_boolean
                If (Me.MainTabControl.SelectedIndex = 0) Then UpdateOpticLevelReceivedBackColor()
            End If
        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".OnOpticLevelFailAlert")
        End Try
    End Sub

#End Region

#Region " Update controls BackColor "

    ''' <summary>
    ''' Sets the optic receive level colours by precedence. Failure gives red with yellow text,
    ''' whatever the warning flag is. Otherwise a warning gives orange with black text, and no alarm
    ''' gives the system control colour with black text. For example, warning True and failure False
    ''' gives orange. If either is set, an error resets the control to the neutral colours.
    ''' </summary>
    Private Sub UpdateOpticLevelReceivedBackColor()
        Try
            If m_OpticLevelFailAlarm Then
                Me.OpticRcvLevel.BackColor = Color.Red
                Me.OpticRcvLevel.ForeColor = Color.Yellow
            Else
                Me.OpticRcvLevel.ForeColor = Color.Black
                If (m_OpticLevelAlarm) Then
                    Me.OpticRcvLevel.BackColor = Color.Orange
                Else
                    Me.OpticRcvLevel.BackColor = SystemColors.Control
                End If
            End If
        Catch
            Me.OpticRcvLevel.BackColor = SystemColors.Control
            Me.OpticRcvLevel.ForeColor = Color.Black
        End Try
    End Sub

#End Region

#End Region

#Region " CBW Enabled/Disabled "

#Region " CBW Enabled/Disabled Controls "

    ''' <summary>
    ''' Redraws the optic colour whenever the WAN signal status text changes. Any error here is
    ''' dropped silently rather than passed to TransferError.
    ''' </summary>
    Private Sub SignalStatus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WanSignalStatus.TextChanged
        Try
            Me.UpdateOpticLevelReceivedBackColor()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The sender must be a valrevexCheckBox. Its valrevexDpArrayIndex picks the port (0 left, 1
    ''' right), and other values change nothing. An unchecked box disables the text of that
    ''' port's status, ring, node and port fields.
    ''' </summary>
    Private Sub CbwEnable_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnableL.CheckedChanged, EnableR.CheckedChanged
        Try
            ' The two casts require the sender to be a valrevexCheckBox that can also be cast to
            ' CheckBox. Any other sender throws and is passed to TransferError.
            Dim senderCheckbox As valrevexCheckBox = CType(sender, valrevexCheckBox)
            Dim isDisabled As Boolean = Not CType(sender, CheckBox).Checked
            Select Case senderCheckbox.valrevexDpArrayIndex
                Case 0
                    Me.StatusL.valrevexDisableText = isDisabled
                    Me.RingL.valrevexDisableText = isDisabled
                    Me.NodeL.valrevexDisableText = isDisabled
                    Me.CbwPortL.valrevexDisableText = isDisabled
                Case 1
                    Me.StatusR.valrevexDisableText = isDisabled
                    Me.RingR.valrevexDisableText = isDisabled
                    Me.NodeR.valrevexDisableText = isDisabled
                    Me.CbwPortR.valrevexDisableText = isDisabled
            End Select

        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".CbwEnable_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Alert callback for the CBW port enabled state. Index 0 updates the left flag, index 1 the
    ''' right flag, and any other index is ignored. The status and test panels are redrawn only when
    ''' a flag actually changes and tab 1 is selected. Otherwise the tab change handler applies the
    ''' flags when that tab is next opened.
    ''' </summary>
    Public Sub OnCbwEnabledAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Dim value_boolean As Boolean
        Try
            value_boolean = CBool(Value)
            Select Case Index
                Case 0 ' Left
                    If m_CbwLeftEnabled <> value_boolean Then
                        m_CbwLeftEnabled = value_boolean
                        If (Me.MainTabControl.SelectedIndex = 1) Then UpdateWisVTStatusTestsView()
                    End If
                Case 1 ' Right
                    If m_CbwRightEnabled <> value_boolean Then
                        m_CbwRightEnabled = value_boolean
                        If (Me.MainTabControl.SelectedIndex = 1) Then UpdateWisVTStatusTestsView()
                    End If
            End Select
        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".OnCbwEnabledAlert")
        End Try
    End Sub

#End Region

#Region " Update view (if CBW is not enabled) "

    ''' <summary>
    ''' For each port, the test and status panels are shown when the port is enabled, and the
    ''' matching "port disabled" labels are shown in their place when it is not. The two are always
    ''' opposites, so exactly one of them shows in each slot.
    ''' </summary>
    Public Sub UpdateWisVTStatusTestsView()
        Try
            Me.pnlTestLeft.Visible = m_CbwLeftEnabled
            Me.lblCbwLPortDisabledTest.Visible = Not m_CbwLeftEnabled
            Me.pnlStatusLeft.Visible = m_CbwLeftEnabled
            Me.lblCbwLPortDisabledStatus.Visible = Not m_CbwLeftEnabled

            Me.pnlTestRight.Visible = m_CbwRightEnabled
            Me.lblCbwRPortDisabledTest.Visible = Not m_CbwRightEnabled
            Me.pnlStatusRight.Visible = m_CbwRightEnabled
            Me.lblCbwRPortDisabledStatus.Visible = Not m_CbwRightEnabled
        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".UpdateWisVTStatusTestsView")
        End Try
    End Sub

#End Region

#Region " Display VT#n"
    ''' <summary>
    ''' Shows which CBW side and VT number the hovered label stands for, based on the label's Tag
    ''' and not its visible text. A Tag below 29 counts as the left side, so Tag 5 gives "CBW-L
    ''' VT#5" and Tag 30 gives "CBW-R VT#30". The Tag must convert to an Integer, and a Nothing tag
    ''' converts to 0. Only the labels listed in Handles raise this event.
    ''' </summary>
    Private Sub lblVtStatus_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblVt1.MouseEnter, lblVt2.MouseEnter, lblVt3.MouseEnter, lblVt5.MouseEnter, lblVt6.MouseEnter, lblVt7.MouseEnter, lblVt9.MouseEnter, lblVt11.MouseEnter, lblVt12.MouseEnter, lblVtStatus1.MouseEnter, lblVtStatus2.MouseEnter, lblVtStatus3.MouseEnter, lblVtStatus4.MouseEnter, lblVtStatus5.MouseEnter, lblVtStatus6.MouseEnter, lblVtStatus7.MouseEnter, lblVtStatus8.MouseEnter, lblVtStatus9.MouseEnter, lblVtStatus10.MouseEnter, lblVtStatus11.MouseEnter, lblVtStatus12.MouseEnter, lblVtStatus13.MouseEnter, lblVtStatus14.MouseEnter, lblVtStatus15.MouseEnter, lblVtStatus16.MouseEnter, lblVtStatus17.MouseEnter, lblVtStatus18.MouseEnter, lblVtStatus19.MouseEnter, lblVtStatus20.MouseEnter, lblVtStatus21.MouseEnter, lblVtStatus22.MouseEnter, lblVtStatus23.MouseEnter, lblVtStatus24.MouseEnter, lblVtStatus25.MouseEnter, lblVtStatus26.MouseEnter, lblVtStatus27.MouseEnter, lblVtStatus28.MouseEnter
        Try
            Dim label As Label = CType(sender, Label)
            Dim vtNum As Integer = CType(label.Tag, Integer)
            ' IIf evaluates both of its arguments and returns Object, so the result is cast back
            ' to String.
            Dim cbw As String = CType(IIf(vtNum < 29, "L", "R"), String)

            Me.lblHelp.Text = String.Format("CBW-{0} VT#{1}", cbw, vtNum)
        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".lblVtStatus_MouseEnter")
        End Try
    End Sub

    Private Sub lblVtStatus_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblVt1.MouseLeave, lblVt2.MouseLeave, lblVt3.MouseLeave, lblVt5.MouseLeave, lblVt6.MouseLeave, lblVt7.MouseLeave, lblVt9.MouseLeave, lblVt11.MouseLeave, lblVt12.MouseLeave, lblVtStatus1.MouseLeave, lblVtStatus2.MouseLeave, lblVtStatus3.MouseLeave, lblVtStatus4.MouseLeave, lblVtStatus5.MouseLeave, lblVtStatus6.MouseLeave, lblVtStatus7.MouseLeave, lblVtStatus8.MouseLeave, lblVtStatus9.MouseLeave, lblVtStatus10.MouseLeave, lblVtStatus11.MouseLeave, lblVtStatus12.MouseLeave, lblVtStatus13.MouseLeave, lblVtStatus14.MouseLeave, lblVtStatus15.MouseLeave, lblVtStatus16.MouseLeave, lblVtStatus17.MouseLeave, lblVtStatus18.MouseLeave, lblVtStatus19.MouseLeave, lblVtStatus20.MouseLeave, lblVtStatus21.MouseLeave, lblVtStatus22.MouseLeave, lblVtStatus23.MouseLeave, lblVtStatus24.MouseLeave, lblVtStatus25.MouseLeave, lblVtStatus26.MouseLeave, lblVtStatus27.MouseLeave, lblVtStatus28.MouseLeave
        Try
            ' The help text is cleared when the pointer leaves, so it describes only the label
            ' currently under the pointer.
            Me.lblHelp.Text = ""
        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".lblVtStatus_MouseLeave")
        End Try
    End Sub

#End Region


#End Region

#Region " Ethernet "

#Region " Controls "

    ''' <summary>
    ''' The MPLS group, the pseudo STP group and the LAN tabs are shown only while Ethernet is
    ''' checked. Unchecking hides them but does not change their contents.
    ''' </summary>
    Private Sub EthernetEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EthernetEnable.CheckedChanged
        Try
            Dim isChecked As Boolean = Me.EthernetEnable.Checked

            grbMPLS.Visible = isChecked
            grbPseudoStp.Visible = isChecked
            Me.TabLans.Visible = isChecked

        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".EthernetEnable_CheckedChanged")
        End Try
    End Sub

#End Region

#Region " Pseudo STP Controls "

    ''' <summary>
    ''' Converts the selected pseudo STP text to a number with ValueTag. Values below 2 grey out the
    ''' six related label and field pairs, and 2 or more enable them. For example, 1 disables them
    ''' and 2 enables them. Labels use Enabled, while fields use valrevexDisableText.
    ''' </summary>
    Private Sub PseudoSTP_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PseudoSTP.TextChanged
        Try
            Dim pseudoStpValue As Integer = PseudoSTP.ValueTag(Me.PseudoSTP.Text)
            Dim isDisabled As Boolean = pseudoStpValue < 2


            lblRemoteEuMacAddress.Enabled = Not isDisabled
            Me.RemoteEuMacAddress.valrevexDisableText = isDisabled
            lblLocalEuMacAddress.Enabled = Not isDisabled
            Me.LocalEuMacAddress.valrevexDisableText = isDisabled
            lblPseudoStpLanStatus.Enabled = Not isDisabled
            Me.PseudoStpLanStatus.valrevexDisableText = isDisabled
            lblPseudoStpWanStatus.Enabled = Not isDisabled
            Me.PseudoStpWanStatus.valrevexDisableText = isDisabled
            lblEtherType.Enabled = Not isDisabled
            Me.EtherType.valrevexDisableText = isDisabled
            lblVlanId.Enabled = Not isDisabled
            Me.VLanId.valrevexDisableText = isDisabled
        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".PseudoSTP_TextChanged")
        End Try
    End Sub

#End Region

#End Region

#Region " Menu "

#Region " SONET/SDH view mode "

    ''' <summary>
    ''' Switches the VT grid between 28 rows per CBW side (SONET) and 21 rows per side (SDH), on
    ''' both the status page and the test page. In SDH mode, left rows 22 to 28 and right rows 50 to
    ''' 56 are hidden, and controls 29 to 49 are renumbered #22 to #42. For example, lblVtStatus29
    ''' reads "#29" in SONET mode and "#22" in SDH mode, and the range captions change from 1-28 to
    ''' 1-21. Every assignment depends only on m_IsSdh, so the method can run again whenever that
    ''' flag changes.
    ''' </summary>
    Private Sub UpdateSonetSdhView()
        Try
            Me.lblVtStatus22.Visible = Not m_IsSdh
            Me.WanStatus22.Visible = Not m_IsSdh
            Me.CbwStatus22.Visible = Not m_IsSdh
            Me.lblVtStatus23.Visible = Not m_IsSdh
            Me.WanStatus23.Visible = Not m_IsSdh
            Me.CbwStatus23.Visible = Not m_IsSdh
            Me.lblVtStatus24.Visible = Not m_IsSdh
            Me.WanStatus24.Visible = Not m_IsSdh
            Me.CbwStatus24.Visible = Not m_IsSdh
            Me.lblVtStatus25.Visible = Not m_IsSdh
            Me.WanStatus25.Visible = Not m_IsSdh
            Me.CbwStatus25.Visible = Not m_IsSdh
            Me.lblVtStatus26.Visible = Not m_IsSdh
            Me.WanStatus26.Visible = Not m_IsSdh
            Me.CbwStatus26.Visible = Not m_IsSdh
            Me.lblVtStatus27.Visible = Not m_IsSdh
            Me.WanStatus27.Visible = Not m_IsSdh
            Me.CbwStatus27.Visible = Not m_IsSdh
            Me.lblVtStatus28.Visible = Not m_IsSdh
            Me.WanStatus28.Visible = Not m_IsSdh
            Me.CbwStatus28.Visible = Not m_IsSdh

            Me.lblVtStatus29.Text = CType(IIf(m_IsSdh, "#22", "#29"), String).ToString
            Me.lblVtStatus30.Text = CType(IIf(m_IsSdh, "#23", "#30"), String).ToString
            Me.lblVtStatus31.Text = CType(IIf(m_IsSdh, "#24", "#31"), String).ToString
            Me.lblVtStatus32.Text = CType(IIf(m_IsSdh, "#25", "#32"), String).ToString
            Me.lblVtStatus33.Text = CType(IIf(m_IsSdh, "#26", "#33"), String).ToString
            Me.lblVtStatus34.Text = CType(IIf(m_IsSdh, "#27", "#34"), String).ToString
            Me.lblVtStatus35.Text = CType(IIf(m_IsSdh, "#28", "#35"), String).ToString
            Me.lblVtStatus36.Text = CType(IIf(m_IsSdh, "#29", "#36"), String).ToString
            Me.lblVtStatus37.Text = CType(IIf(m_IsSdh, "#30", "#37"), String).ToString
            Me.lblVtStatus38.Text = CType(IIf(m_IsSdh, "#31", "#38"), String).ToString
            Me.lblVtStatus39.Text = CType(IIf(m_IsSdh, "#32", "#39"), String).ToString
            Me.lblVtStatus40.Text = CType(IIf(m_IsSdh, "#33", "#40"), String).ToString
            Me.lblVtStatus41.Text = CType(IIf(m_IsSdh, "#34", "#41"), String).ToString
            Me.lblVtStatus42.Text = CType(IIf(m_IsSdh, "#35", "#42"), String).ToString
            Me.lblVtStatus43.Text = CType(IIf(m_IsSdh, "#36", "#43"), String).ToString
            Me.lblVtStatus44.Text = CType(IIf(m_IsSdh, "#37", "#44"), String).ToString
            Me.lblVtStatus45.Text = CType(IIf(m_IsSdh, "#38", "#45"), String).ToString
            Me.lblVtStatus46.Text = CType(IIf(m_IsSdh, "#39", "#46"), String).ToString
            Me.lblVtStatus47.Text = CType(IIf(m_IsSdh, "#40", "#47"), String).ToString
            Me.lblVtStatus48.Text = CType(IIf(m_IsSdh, "#41", "#48"), String).ToString
            Me.lblVtStatus49.Text = CType(IIf(m_IsSdh, "#42", "#49"), String).ToString

            ' On the status page the right side's last seven rows are controls 50 to 56, hidden in
            ' SDH mode like left rows 22 to 28.
            Me.lblVtStatus50.Visible = Not m_IsSdh
            Me.WanStatus50.Visible = Not m_IsSdh
            Me.CbwStatus50.Visible = Not m_IsSdh
            Me.lblVtStatus51.Visible = Not m_IsSdh
            Me.WanStatus51.Visible = Not m_IsSdh
            Me.CbwStatus51.Visible = Not m_IsSdh
            Me.lblVtStatus52.Visible = Not m_IsSdh
            Me.WanStatus52.Visible = Not m_IsSdh
            Me.CbwStatus52.Visible = Not m_IsSdh
            Me.lblVtStatus53.Visible = Not m_IsSdh
            Me.WanStatus53.Visible = Not m_IsSdh
            Me.CbwStatus53.Visible = Not m_IsSdh
            Me.lblVtStatus54.Visible = Not m_IsSdh
            Me.WanStatus54.Visible = Not m_IsSdh
            Me.CbwStatus54.Visible = Not m_IsSdh
            Me.lblVtStatus55.Visible = Not m_IsSdh
            Me.WanStatus55.Visible = Not m_IsSdh
            Me.CbwStatus55.Visible = Not m_IsSdh
            Me.lblVtStatus56.Visible = Not m_IsSdh
            Me.WanStatus56.Visible = Not m_IsSdh
            Me.CbwStatus56.Visible = Not m_IsSdh

            Me.lblCbwRangeStatusLeft.Text = CType(IIf(m_IsSdh, "CBW-L (1-21)", "CBW-L (1-28)"), String).ToString
            Me.lblCbwRangeStatusRight.Text = CType(IIf(m_IsSdh, "CBW-R (1-21)", "CBW-R (1-28)"), String).ToString

            ' The test page repeats the status page layout. Its left rows pair lblVt22 to lblVt28
            ' with the L22 to L28 setup controls.
            Me.lblVt22.Visible = Not m_IsSdh
            Me.VtWanTestSetupL22.Visible = Not m_IsSdh
            Me.VtCbwTestSetupL22.Visible = Not m_IsSdh
            Me.lblVt23.Visible = Not m_IsSdh
            Me.VtWanTestSetupL23.Visible = Not m_IsSdh
            Me.VtCbwTestSetupL23.Visible = Not m_IsSdh
            Me.lblVt24.Visible = Not m_IsSdh
            Me.VtWanTestSetupL24.Visible = Not m_IsSdh
            Me.VtCbwTestSetupL24.Visible = Not m_IsSdh
            Me.lblVt25.Visible = Not m_IsSdh
            Me.VtWanTestSetupL25.Visible = Not m_IsSdh
            Me.VtCbwTestSetupL25.Visible = Not m_IsSdh
            Me.lblVt26.Visible = Not m_IsSdh
            Me.VtWanTestSetupL26.Visible = Not m_IsSdh
            Me.VtCbwTestSetupL26.Visible = Not m_IsSdh
            Me.lblVt27.Visible = Not m_IsSdh
            Me.VtWanTestSetupL27.Visible = Not m_IsSdh
            Me.VtCbwTestSetupL27.Visible = Not m_IsSdh
            Me.lblVt28.Visible = Not m_IsSdh
            Me.VtWanTestSetupL28.Visible = Not m_IsSdh
            Me.VtCbwTestSetupL28.Visible = Not m_IsSdh

            Me.lblVt29.Text = CType(IIf(m_IsSdh, "#22", "#29"), String).ToString
            Me.lblVt30.Text = CType(IIf(m_IsSdh, "#23", "#30"), String).ToString
            Me.lblVt31.Text = CType(IIf(m_IsSdh, "#24", "#31"), String).ToString
            Me.lblVt32.Text = CType(IIf(m_IsSdh, "#25", "#32"), String).ToString
            Me.lblVt33.Text = CType(IIf(m_IsSdh, "#26", "#33"), String).ToString
            Me.lblVt34.Text = CType(IIf(m_IsSdh, "#27", "#34"), String).ToString
            Me.lblVt35.Text = CType(IIf(m_IsSdh, "#28", "#35"), String).ToString
            Me.lblVt36.Text = CType(IIf(m_IsSdh, "#29", "#36"), String).ToString
            Me.lblVt37.Text = CType(IIf(m_IsSdh, "#30", "#37"), String).ToString
            Me.lblVt38.Text = CType(IIf(m_IsSdh, "#31", "#38"), String).ToString
            Me.lblVt39.Text = CType(IIf(m_IsSdh, "#32", "#39"), String).ToString
            Me.lblVt40.Text = CType(IIf(m_IsSdh, "#33", "#40"), String).ToString
            Me.lblVt41.Text = CType(IIf(m_IsSdh, "#34", "#41"), String).ToString
            Me.lblVt42.Text = CType(IIf(m_IsSdh, "#35", "#42"), String).ToString
            Me.lblVt43.Text = CType(IIf(m_IsSdh, "#36", "#43"), String).ToString
            Me.lblVt44.Text = CType(IIf(m_IsSdh, "#37", "#44"), String).ToString
            Me.lblVt45.Text = CType(IIf(m_IsSdh, "#38", "#45"), String).ToString
            Me.lblVt46.Text = CType(IIf(m_IsSdh, "#39", "#46"), String).ToString
            Me.lblVt47.Text = CType(IIf(m_IsSdh, "#40", "#47"), String).ToString
            Me.lblVt48.Text = CType(IIf(m_IsSdh, "#41", "#48"), String).ToString
            Me.lblVt49.Text = CType(IIf(m_IsSdh, "#42", "#49"), String).ToString

            ' On the test page's right side, lblVt50 to lblVt56 pair with setup controls numbered
            ' R22 to R28. The label numbers and the setup numbers differ by 28.
            Me.lblVt50.Visible = Not m_IsSdh
            Me.VtWanTestSetupR22.Visible = Not m_IsSdh
            Me.VtCbwTestSetupR22.Visible = Not m_IsSdh
            Me.lblVt51.Visible = Not m_IsSdh
            Me.VtWanTestSetupR23.Visible = Not m_IsSdh
            Me.VtCbwTestSetupR23.Visible = Not m_IsSdh
            Me.lblVt52.Visible = Not m_IsSdh
            Me.VtWanTestSetupR24.Visible = Not m_IsSdh
            Me.VtCbwTestSetupR24.Visible = Not m_IsSdh
            Me.lblVt53.Visible = Not m_IsSdh
            Me.VtWanTestSetupR25.Visible = Not m_IsSdh
            Me.VtCbwTestSetupR25.Visible = Not m_IsSdh
            Me.lblVt54.Visible = Not m_IsSdh
            Me.VtWanTestSetupR26.Visible = Not m_IsSdh
            Me.VtCbwTestSetupR26.Visible = Not m_IsSdh
            Me.lblVt55.Visible = Not m_IsSdh
            Me.VtWanTestSetupR27.Visible = Not m_IsSdh
            Me.VtCbwTestSetupR27.Visible = Not m_IsSdh
            Me.lblVt56.Visible = Not m_IsSdh
            Me.VtWanTestSetupR28.Visible = Not m_IsSdh
            Me.VtCbwTestSetupR28.Visible = Not m_IsSdh

            Me.lblCbwRangeTestLeft.Text = CType(IIf(m_IsSdh, "CBW-L (1-21)", "CBW-L (1-28)"), String).ToString
            Me.lblCbwRangeTestRight.Text = CType(IIf(m_IsSdh, "CBW-R (1-21)", "CBW-R (1-28)"), String).ToString

        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".UpdateSonetSdhView")
        End Try
    End Sub

#End Region

#Region " Firmware update "

#Region " Controls "

#End Region

#Region " Public Methods "

    ''' <summary>
    ''' A version of "-" disables the package 1 status text. Empty text and a missing unit leave the
    ''' status as it is. Package1Status_TextChanged reads the disabled flag set here, so the version
    ''' must be set before the status for that handler to see it.
    ''' </summary>
    Private Sub Package1Version_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Package1Version.TextChanged
        Try
            If Me.Unit Is Nothing Then Return
            If Me.Package1Version Is Nothing OrElse Me.Package1Version.Text = "" Then Return

            Me.Package1Status.valrevexDisableText = Me.Package1Version.Text = "-"

        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".Package1Version_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same rule for package 2: a version of "-" disables the package 2 status text, and empty text
    ''' or no unit changes nothing.
    ''' </summary>
    Private Sub Package2Version_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Package2Version.TextChanged
        Try
            If Me.Unit Is Nothing Then Return
            If Me.Package2Version Is Nothing OrElse Me.Package2Version.Text = "" Then Return

            Me.Package2Status.valrevexDisableText = Me.Package2Version.Text = "-"

        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".Package2Version_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Chooses between the Reboot1 and BootPackage1 buttons from the package 1 status. A disabled
    ''' status counts as already updated. Otherwise ValueTag maps the text to a number. 1 means
    ''' updating, so Reboot1 is shown enabled and the boot button is hidden. Above 2 means updated,
    ''' so the boot button is shown but disabled. Any other value, such as 0 or 2, shows the boot
    ''' button enabled. For example, 3 gives isUpdated True and isUpdating False, so BootPackage1 is
    ''' visible and greyed out.
    ''' </summary>
    Private Sub Package1Status_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Package1Status.TextChanged
        Try
            If Me.Unit Is Nothing Then Return
            If Me.Package1Status Is Nothing OrElse Me.Package1Status.Text = "" Then Return

            Dim isUpdating As Boolean
            Dim isUpdated As Boolean

            ' These starting values are always overwritten by one of the two branches below.
            isUpdated = False
            isUpdating = True

            If Me.Package1Status.valrevexDisableText Then
                isUpdated = True
                isUpdating = False
            Else
                Dim pack1StatusValue As Integer = Package1Status.ValueTag(Me.Package1Status.Text)
                isUpdated = pack1StatusValue > 2
                isUpdating = pack1StatusValue = 1
            End If

            ' Whichever button is hidden also has its text disabled, so only one of the two is
            ' ever active.
            If isUpdating Then
                Me.Reboot1.Visible = True
                Me.Reboot1.valrevexDisableText = False
                Me.BootPackage1.Visible = False
                Me.BootPackage1.valrevexDisableText = True
            Else
                Me.Reboot1.Visible = False
                Me.Reboot1.valrevexDisableText = True
                Me.BootPackage1.Visible = True
                Me.BootPackage1.valrevexDisableText = isUpdated
            End If

        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".Package1Status_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same status rules to package 2 and its Reboot2 and BootPackage2 buttons. A
    ''' disabled status counts as updated, 1 means updating and above 2 means updated. Any other
    ''' value leaves BootPackage2 visible and enabled.
    ''' </summary>
    Private Sub Package2Status_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Package2Status.TextChanged
        Try
            If Me.Unit Is Nothing Then Return
            If Me.Package2Status Is Nothing OrElse Me.Package2Status.Text = "" Then Return

            Dim isUpdating As Boolean
            Dim isUpdated As Boolean

            isUpdated = False
            isUpdating = True

            If Me.Package2Status.valrevexDisableText Then
                isUpdated = True
                isUpdating = False
            Else
                Dim pack2StatusValue As Integer = Package2Status.ValueTag(Me.Package2Status.Text)
                isUpdated = pack2StatusValue > 2
                isUpdating = pack2StatusValue = 1
            End If

            ' Exactly one of Reboot2 and BootPackage2 is visible after this block, and the hidden
            ' one also has its text disabled.
            If isUpdating Then
                Me.Reboot2.Visible = True
                Me.Reboot2.valrevexDisableText = False
                Me.BootPackage2.Visible = False
                Me.BootPackage2.valrevexDisableText = True
            Else
                Me.Reboot2.Visible = False
                Me.Reboot2.valrevexDisableText = True
                Me.BootPackage2.Visible = True
                Me.BootPackage2.valrevexDisableText = isUpdated
            End If

        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".Package2Status_TextChanged")
        End Try
    End Sub

#End Region

#Region " Private Methods "

#End Region

#End Region

#Region " Proxy functions "

#Region " Message Box Buttons "

#End Region

#End Region

#End Region

End Class
