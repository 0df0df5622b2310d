' Keeps the Vid4 unit screen's panels consistent with the current unit and with the user's
' choices. It does this by showing, hiding, enabling and disabling controls for two MB blocks and
' four SB blocks. Changes cascade: an SB interface-type choice decides which of three address-mode
' combos is visible, and the visible address-mode combo picks the assigned-mode, echo and dynamic
' group boxes through SelectAddrModeGrpBoxToShow. Those boxes' VisibleChanged handlers then set
' valrevexDisableText on the fields inside them. AssignedModeChanged and AssignedModeTypeChanged
' identify a block by number: 1 to 4 for SB1 to SB4, 5 and 6 for MB1 and MB2. Every method here
' catches all exceptions, and most discard them without reporting.
Imports VALREVEX.Defs
Imports VALREVEX.Collections
Imports VALREVEX.Defs.Types
Imports VALREVEX.Service.Extensions
Imports VALREVEX.Service.Data
Imports VALREVEX.OMS.Types
Imports VALREVEX.UnitsEnum

Partial Public Class Vid4

    Inherits UnitBaseControl


    <System.CLSCompliant(False)>
    Protected Overrides Property Unit() As Global.VALREVEX.Service.Data.IUnit
        Get
            ' Reads straight through to the base control; only the setter adds behaviour.
            Return MyBase.Unit
        End Get

        Set(ByVal value As Global.VALREVEX.Service.Data.IUnit)
            Try
                ' The tab control is hidden while the unit is swapped, so its pages are not
                ' redrawn against a half-assigned unit.
                Me.tabVIO4.Visible = False
                MyBase.Unit = value
                If value Is Nothing Then
                    Return
                Else
                    ' A unit for which Sdh() is true gets no closed-caption label or field; any
                    ' other unit shows both.
                    If Unit.Sdh() Then
                        Me.lblClosedCaption.Visible = False
                        Me.ClosedCaption.Visible = False
                    Else
                        Me.lblClosedCaption.Visible = True
                        Me.ClosedCaption.Visible = True
                    End If
                End If
            Catch ex As Exception
                ' Errors are passed to TransferError rather than thrown, so assigning a unit never
                ' fails for the caller.
                TransferError(ex, "Unit set")
            Finally
                ' Runs after the early Return and after an exception too, so the tab is visible
                ' exactly when a non-Nothing unit was assigned.
                Me.tabVIO4.Visible = Not (value Is Nothing)
            End Try
        End Set
    End Property

    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        ' Because And binds tighter than OrElse, this reads as (remote unit and rack edited) or
        ' shelf edited or slot edited; a shelf or slot edit asks for confirmation even on a local
        ' unit.
        Try
            'Confirmation from user when attempting to change rack-shelf-slot config
            If Not UnitIsLocal And Rack.IsEdited = True _
                OrElse Shelf.IsEdited OrElse Slot.IsEdited Then
                Dim msg As String = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                msg += "This will cause the unit view to reload at the end of configuration "
                msg += "and Undo function will not be available for all previous configurations for this unit in this session. "
                msg += "You will not be able to Undo last changes. Proceed?"

                ' Only an OK answer sets UpdatePhysLocation; Cancel both aborts configuration and
                ' clears the location update.
                If (MsgBox(msg, CType(MsgBoxStyle.Question + MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, MsgBoxStyle), "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok) Then
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If
        Catch
            ' Any exception here leaves configuration going ahead with no physical-location
            ' update.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

    Private Sub AddTagsToUpdatePeriod()
        Try
            ' Each list has 16 display strings, one per selectable period, and each list serves
            ' one radio-button group: rb1 for MB1, rb2 for MB2, rb3 for SB and rb4 for OMP.
            Dim MB1_UpdateTimeList() As String = New String() {"4 ms", "14 ms", "26 ms", "54 ms", "106 ms", "214 ms", "426 ms", "2 sec", "900 ms", "3 sec", "6 sec", "12 sec", "24 sec", "48 sec", "1.6 min", "6.4 min"}
            Dim MB2_UpdateTimeList() As String = New String() {"136 ms", "476 ms", "884 ms", "2 sec", "4 sec", "7 sec", "14 sec", "58 sec", "31 sec", "1.7 min", "3.3 min", "6.8 min", "13.5 min", "27.2 min", "54.4 min", "3.6 hours"}
            Dim SB_UpdateTimeList() As String = New String() {"4 sec", "15 sec", "29 sec", "59 sec", "1.9 min", "3.9 min", "7.8 min", "31.2 min", "16.5 min", "57.7 min", "1.7 hours", "3.7 hours", "7.2 hours", "14.7 hours", "1.2 day", "4.8 days"}
            Dim OMP_UpdateTimeList() As String = New String() {"2.3 min", "8 min", "14.9 min", "31 min", "1 hour", "2 hours", "4.1 hours", "16.3 hours", "8.6 hours", "1.2 days", "2.3 days", "4.8 days", "1.3 weeks", "2.7 weeks", "5.4 weeks", "21.9 weeks"}

            'update period
            Me.rb1SB1.Tag = MB1_UpdateTimeList
            ' The same array instance is stored in the Tag of the four SB buttons of a row, so any
            ' change to one Tag's contents shows in all four.
            Me.rb1SB2.Tag = MB1_UpdateTimeList
            Me.rb1SB3.Tag = MB1_UpdateTimeList
            Me.rb1SB4.Tag = MB1_UpdateTimeList
            Me.rb2SB1.Tag = MB2_UpdateTimeList
            Me.rb2SB2.Tag = MB2_UpdateTimeList
            Me.rb2SB3.Tag = MB2_UpdateTimeList
            Me.rb2SB4.Tag = MB2_UpdateTimeList
            Me.rb3SB1.Tag = SB_UpdateTimeList
            Me.rb3SB2.Tag = SB_UpdateTimeList
            Me.rb3SB3.Tag = SB_UpdateTimeList
            Me.rb3SB4.Tag = SB_UpdateTimeList
            Me.rb4SB1.Tag = OMP_UpdateTimeList
            Me.rb4SB2.Tag = OMP_UpdateTimeList
            Me.rb4SB3.Tag = OMP_UpdateTimeList
            Me.rb4SB4.Tag = OMP_UpdateTimeList

            ' AddHandler adds a new subscription on each call, so this method must run only once
            ' per control instance or XTime_TextChanged will fire several times per edit.
            AddHandler Me.XTimeSB1.TextChanged, AddressOf XTime_TextChanged
            AddHandler Me.XTimeSB2.TextChanged, AddressOf XTime_TextChanged
            AddHandler Me.XTimeSB3.TextChanged, AddressOf XTime_TextChanged
            AddHandler Me.XTimeSB4.TextChanged, AddressOf XTime_TextChanged

            ' Each update-period group box on SB1 to SB4 reports visibility changes to the same
            ' handler, which tells the boxes apart by sender.
            AddHandler grbUpdatePeriodSB1.VisibleChanged, AddressOf grbUpdatePeriod_VisibleChanged
            AddHandler grbUpdatePeriodSB2.VisibleChanged, AddressOf grbUpdatePeriod_VisibleChanged
            AddHandler grbUpdatePeriodSB3.VisibleChanged, AddressOf grbUpdatePeriod_VisibleChanged
            AddHandler grbUpdatePeriodSB4.VisibleChanged, AddressOf grbUpdatePeriod_VisibleChanged
        Catch
        End Try
    End Sub

    Private Sub tabVio4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim SelectedTab As System.Windows.Forms.TabPage
        Dim SelectedIndex As Integer
        Try
            SelectedIndex = tabVIO4.SelectedIndex
            ' The page is looked up by the index just read, so it is the page the user has
            ' switched to.
            SelectedTab = tabVIO4.TabPages.Item(SelectedIndex)
            ' The page is hidden and a wait cursor is shown while SelectedCollectionIndex is set,
            ' so the page does not repaint against data that is still loading.
            SelectedTab.Visible = False
            Me.Cursor = Cursors.WaitCursor
            SelectedCollectionIndex = SelectedIndex
            Me.Cursor = Cursors.Default
            SelectedTab.Visible = True
        Catch
        End Try
    End Sub

    Private Sub AddressModeChangedMB(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles AddressModeMB2.TextChanged
        Try
            Dim cb As valrevexComboBox = CType(sender, valrevexComboBox)
            ' ValueTag turns the shown text into its numeric tag; text with no tag throws, and the
            ' outer Catch then leaves the group boxes unchanged.
            Dim myValueTag As Integer = cb.ValueTag(cb.Text)

            ' Dispatch is by control name, so renaming a combo in the designer silently stops its
            ' case from matching.
            Select Case cb.Name
                Case "AddressModeMB1"
                    SelectAddrModeGrpBoxToShow(myValueTag, Me.AssignedModeTypeMB1, Me.grbEchoMB1, Me.grbDynamicMB1)
                Case "AddressModeMB2"
                    SelectAddrModeGrpBoxToShow(myValueTag, Me.AssignedModeTypeMB2, Me.grbEchoMB2, Me.grbDynamicMB2)
            End Select
        Catch
        End Try
    End Sub

    Private Sub AssignedModeTypeChangedMB1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'show assigned mode grp box
        Try
            ' Block number 5 stands for MB1 in AssignedModeChanged; the SB handlers below use 1 to
            ' 4 and MB2 uses 6.
            AssignedModeChanged(5)
        Catch
        End Try
    End Sub

    Private Sub AssignedModeTypeChangedMB2(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles rbVnaMB2.CheckedChanged, rbBroadcastMB2.CheckedChanged
        'show assigned mode grp box
        Try
            AssignedModeChanged(6)
        Catch
        End Try
    End Sub

    Private Sub AssignedModeType_VisibleChangedMB(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles AssignedModeTypeMB1.VisibleChanged, AssignedModeTypeMB2.VisibleChanged
        Dim p As System.Windows.Forms.GroupBox
        Try
            ' The sender must be a GroupBox; any other sender throws on the cast and the Catch
            ' ignores it.
            p = CType(sender, System.Windows.Forms.GroupBox)
            Select Case p.Name
                Case "AssignedModeTypeMB1"
                    ' Hiding the assigned-mode box disables its p field and, through
                    ' AssignedModeTypeChanged, the four far-end VNA and broadcast fields of the
                    ' same block; showing it enables them again.
                    Me.pAssignedModeTypeMB1.valrevexDisableText = Not p.Visible
                    AssignedModeTypeChanged(Not p.Visible, 5, FarVnaNumMB1, FarVportVnaMB1, FarVnaMultMB1, FarVportBrdcMB1)
                Case "AssignedModeTypeMB2"
                    Me.pAssignedModeTypeMB2.valrevexDisableText = Not p.Visible
                    AssignedModeTypeChanged(Not p.Visible, 6, FarVnaNumMB2, FarVportVnaMB2, FarVnaMultMB2, FarVportBrdcMB2)
            End Select
        Catch
        End Try
    End Sub

    Private Sub grbEcho_VisibleChangedMB(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles grbEchoMB2.VisibleChanged
        Dim grb As System.Windows.Forms.GroupBox
        Try
            grb = CType(sender, System.Windows.Forms.GroupBox)
            Select Case grb.Name
                Case "grbEchoMB1"
                    ' Unlike the other visibility handlers, UpdateEchoGrbBox receives the
                    ' visibility itself rather than its negation.
                    UpdateEchoGrbBox(grb.Visible, GroupEnabledMB1, EchoGroupMB1)
                Case "grbEchoMB2"
                    UpdateEchoGrbBox(grb.Visible, GroupEnabledMB2, EchoGroupMB2)
            End Select
        Catch
        End Try
    End Sub

    Private Sub grbDynamic_VisibleChangedMB(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles grbDynamicMB1.VisibleChanged, grbDynamicMB2.VisibleChanged
        Dim grb As System.Windows.Forms.GroupBox
        Try
            grb = CType(sender, System.Windows.Forms.GroupBox)
            Select Case grb.Name
                Case "grbDynamicMB1"
                    ' Both ESC fields stay disabled while the dynamic box is hidden, and are
                    ' enabled as soon as it is shown.
                    Me.ESC1MB1.valrevexDisableText = Not grb.Visible
                    Me.ESC2MB1.valrevexDisableText = Not grb.Visible
                Case "grbDynamicMB2"
                    Me.ESC1MB2.valrevexDisableText = Not grb.Visible
                    Me.ESC2MB2.valrevexDisableText = Not grb.Visible
            End Select
        Catch
        End Try
    End Sub

    Private Sub InterfaceTypeChangedSB(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles InterfaceTypeSB1.TextChanged, InterfaceTypeSB2.TextChanged, InterfaceTypeSB3.TextChanged, InterfaceTypeSB4.TextChanged
        'for OID_Dcp_IF_Vt04_InterfaceType_Cin/Cout/DP 
        Try
            Dim cb As valrevexComboBox = CType(sender, valrevexComboBox)
            ' Starts at 0 so that text with no tag still falls through to Case Else in
            ' DisplayAddressModeComboBox and shows the DP combo.
            Dim myValueTag As Integer = 0
            Try
                ' The inner Try stops a failed lookup from skipping the combo switch below; an
                ' unknown interface type is treated as tag 0.
                myValueTag = cb.ValueTag(cb.Text)
            Catch
            End Try

            Select Case cb.Name
                Case "InterfaceTypeSB1"
                    ' Each SB block has three address-mode combos (Cin, Cout and the plain one
                    ' used for DP); exactly one is made visible per interface type.
                    DisplayAddressModeComboBox(myValueTag, Me.AddressModeCinSB1, Me.AddressModeCoutSB1, Me.AddressModeSB1)
                Case "InterfaceTypeSB2"
                    DisplayAddressModeComboBox(myValueTag, Me.AddressModeCinSB2, Me.AddressModeCoutSB2, Me.AddressModeSB2)
                Case "InterfaceTypeSB3"
                    DisplayAddressModeComboBox(myValueTag, Me.AddressModeCinSB3, Me.AddressModeCoutSB3, Me.AddressModeSB3)
                Case "InterfaceTypeSB4"
                    DisplayAddressModeComboBox(myValueTag, Me.AddressModeCinSB4, Me.AddressModeCoutSB4, Me.AddressModeSB4)
            End Select
        Catch

        End Try
    End Sub

    Private Sub DisplayAddressModeComboBox(ByVal myValueTag As Integer, ByVal cbModeCin As valrevexComboBox, ByVal cbModeCout As valrevexComboBox, ByVal cbModeDP As valrevexComboBox)
        Try
            'this method display the right address mode combobox.
            Select Case myValueTag
                Case 1  'DP
                    ' Disable flags are set before visibility, because making a combo visible
                    ' fires AddressModeVisibleChanged, which acts on the combo's state.
                    cbModeCin.valrevexDisableText = True
                    cbModeCout.valrevexDisableText = True
                    cbModeDP.valrevexDisableText = True
                    ' Only the shown combo passes the Visible test in the address-mode handlers,
                    ' so the hidden pair never drives the group boxes.
                    cbModeCin.Visible = False
                    cbModeCout.Visible = False
                    cbModeDP.Visible = True

                Case 2  'Cin
                    cbModeCin.valrevexDisableText = False
                    cbModeCout.valrevexDisableText = True
                    cbModeDP.valrevexDisableText = True
                    cbModeCin.Visible = True
                    cbModeCout.Visible = False
                    cbModeDP.Visible = False
                Case 4  'Cout
                    cbModeCin.valrevexDisableText = True
                    cbModeCout.valrevexDisableText = False
                    cbModeDP.valrevexDisableText = True
                    cbModeCin.Visible = False
                    cbModeCout.Visible = True
                    cbModeDP.Visible = False
                Case Else   'If Cintest is selected' then I am using the DP connection. Since in HW DP and CIN shared the same connection block. And dp is the hw connection.
                    cbModeCin.valrevexDisableText = True
                    cbModeCout.valrevexDisableText = True
                    ' This is the only branch that leaves the DP combo editable; case 1 shows it
                    ' with text disabled.
                    cbModeDP.valrevexDisableText = False
                    cbModeCin.Visible = False
                    cbModeCout.Visible = False
                    cbModeDP.Visible = True
            End Select
        Catch
        End Try
    End Sub

    Private Sub AddressModeChangedSB(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles AddressModeSB1.TextChanged, AddressModeCinSB1.TextChanged, AddressModeCoutSB1.TextChanged, AddressModeSB2.TextChanged, AddressModeCinSB2.TextChanged, AddressModeCoutSB2.TextChanged, AddressModeSB3.TextChanged, AddressModeCinSB3.TextChanged, AddressModeCoutSB3.TextChanged, AddressModeSB4.TextChanged, AddressModeCinSB4.TextChanged, AddressModeCoutSB4.TextChanged
        Try
            Dim cb As valrevexComboBox = CType(sender, valrevexComboBox)
            Dim myValueTag As Integer

            ' Text changes on the two hidden combos of a block are ignored; only the combo the
            ' interface type made visible may choose the group boxes.
            If cb.Visible Then
                ' An unrecognised text makes ValueTag throw; the outer Catch then leaves the
                ' current group boxes in place.
                myValueTag = cb.ValueTag(cb.Text)
                Select Case cb.Name
                    ' All three combos of a block map to the same assigned-mode, echo and dynamic
                    ' boxes, since only one of them is visible at a time.
                    Case "AddressModeSB1", "AddressModeCinSB1", "AddressModeCoutSB1"
                        SelectAddrModeGrpBoxToShow(myValueTag, Me.AssignedModeTypeSB1, Me.grbEchoSB1, Me.grbDynamicSB1)
                    Case "AddressModeSB2", "AddressModeCinSB2", "AddressModeCoutSB2"
                        SelectAddrModeGrpBoxToShow(myValueTag, Me.AssignedModeTypeSB2, Me.grbEchoSB2, Me.grbDynamicSB2)
                    Case "AddressModeSB3", "AddressModeCinSB3", "AddressModeCoutSB3"
                        SelectAddrModeGrpBoxToShow(myValueTag, Me.AssignedModeTypeSB3, Me.grbEchoSB3, Me.grbDynamicSB3)
                    Case "AddressModeSB4", "AddressModeCinSB4", "AddressModeCoutSB4"
                        SelectAddrModeGrpBoxToShow(myValueTag, Me.AssignedModeTypeSB4, Me.grbEchoSB4, Me.grbDynamicSB4)
                End Select
            End If
        Catch
        End Try
    End Sub

    Private Sub AddressModeVisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles AddressModeSB1.VisibleChanged, AddressModeCinSB1.VisibleChanged, AddressModeCoutSB1.VisibleChanged, AddressModeSB2.VisibleChanged, AddressModeCinSB2.VisibleChanged, AddressModeCoutSB2.VisibleChanged, AddressModeSB3.VisibleChanged, AddressModeCinSB3.VisibleChanged, AddressModeCoutSB3.VisibleChanged, AddressModeSB4.VisibleChanged, AddressModeCinSB4.VisibleChanged, AddressModeCoutSB4.VisibleChanged
        Try
            Dim cb As valrevexComboBox = CType(sender, valrevexComboBox)
            Dim myValueTag As Integer

            ' Visible is false while a parent is hidden, so a combo that becomes visible inside a
            ' hidden tab does nothing until the tab itself is shown.
            If cb.Visible Then
                ' Uses the text the combo already holds, so switching interface type re-applies
                ' that combo's address mode without a new selection.
                myValueTag = cb.ValueTag(cb.Text)
                Select Case cb.Name
                    Case "AddressModeSB1", "AddressModeCinSB1", "AddressModeCoutSB1"
                        SelectAddrModeGrpBoxToShow(myValueTag, Me.AssignedModeTypeSB1, Me.grbEchoSB1, Me.grbDynamicSB1)
                    Case "AddressModeSB2", "AddressModeCinSB2", "AddressModeCoutSB2"
                        SelectAddrModeGrpBoxToShow(myValueTag, Me.AssignedModeTypeSB2, Me.grbEchoSB2, Me.grbDynamicSB2)
                    Case "AddressModeSB3", "AddressModeCinSB3", "AddressModeCoutSB3"
                        SelectAddrModeGrpBoxToShow(myValueTag, Me.AssignedModeTypeSB3, Me.grbEchoSB3, Me.grbDynamicSB3)
                    Case "AddressModeSB4", "AddressModeCinSB4", "AddressModeCoutSB4"
                        SelectAddrModeGrpBoxToShow(myValueTag, Me.AssignedModeTypeSB4, Me.grbEchoSB4, Me.grbDynamicSB4)
                End Select
            End If
        Catch
        End Try
    End Sub

    Private Sub AssignedModeTypeChangedSB1(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles rbVnaSB1.CheckedChanged, rbBroadcastSB1.CheckedChanged
        'show assigned mode grp box
        Try
            ' Both radio buttons of a pair report here, so AddressModeChanged(1) runs once for the
            ' button being unchecked and once for the one being checked.
            AssignedModeChanged(1)
        Catch
        End Try
    End Sub

    Private Sub AssignedModeTypeChangedSB2(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles rbVnaSB2.CheckedChanged, rbBroadcastSB2.CheckedChanged
        'show assigned mode grp box
        Try
            AssignedModeChanged(2)
        Catch
        End Try
    End Sub

    Private Sub AssignedModeTypeChangedSB3(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles rbVnaSB3.CheckedChanged, rbBroadcastSB3.CheckedChanged
        'show assigned mode grp box
        Try
            AssignedModeChanged(3)
        Catch
        End Try
    End Sub

    Private Sub AssignedModeTypeChangedSB4(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles rbVnaSB4.CheckedChanged, rbBroadcastSB4.CheckedChanged
        'show assigned mode grp box
        Try
            AssignedModeChanged(4)
        Catch
        End Try
    End Sub

    Private Sub AssignedModeType_VisibleChangedSB(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles AssignedModeTypeSB1.VisibleChanged, AssignedModeTypeSB2.VisibleChanged, AssignedModeTypeSB3.VisibleChanged, AssignedModeTypeSB4.VisibleChanged
        Dim p As System.Windows.Forms.GroupBox
        Try
            ' The same sender rule as the MB handler applies: the cast must succeed and the name
            ' must match one of the four SB boxes.
            p = CType(sender, System.Windows.Forms.GroupBox)
            Select Case p.Name
                Case "AssignedModeTypeSB1"
                    ' Keeps the SB block's p field and its four far-end fields enabled only while
                    ' the assigned-mode box is shown, matching the MB blocks' rule.
                    Me.pAssignedModeTypeSB1.valrevexDisableText = Not p.Visible
                    AssignedModeTypeChanged(Not p.Visible, 1, FarVnaNumSB1, FarVportVnaSB1, FarVnaMultSB1, FarVportBrdcSB1)
                Case "AssignedModeTypeSB2"
                    Me.pAssignedModeTypeSB2.valrevexDisableText = Not p.Visible
                    AssignedModeTypeChanged(Not p.Visible, 2, FarVnaNumSB2, FarVportVnaSB2, FarVnaMultSB2, FarVportBrdcSB2)
                Case "AssignedModeTypeSB3"
                    Me.pAssignedModeTypeSB3.valrevexDisableText = Not p.Visible
                    AssignedModeTypeChanged(Not p.Visible, 3, FarVnaNumSB3, FarVportVnaSB3, FarVnaMultSB3, FarVportBrdcSB3)
                Case "AssignedModeTypeSB4"
                    Me.pAssignedModeTypeSB4.valrevexDisableText = Not p.Visible
                    AssignedModeTypeChanged(Not p.Visible, 4, FarVnaNumSB4, FarVportVnaSB4, FarVnaMultSB4, FarVportBrdcSB4)
            End Select
        Catch
        End Try
    End Sub

    Private Sub grbEcho_VisibleChangedSB(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles grbEchoSB1.VisibleChanged, grbEchoSB2.VisibleChanged, grbEchoSB3.VisibleChanged, grbEchoSB4.VisibleChanged
        Dim grb As System.Windows.Forms.GroupBox
        Try
            ' Name dispatch picks the GroupEnabled and EchoGroup controls of the SB block whose
            ' echo box changed.
            grb = CType(sender, System.Windows.Forms.GroupBox)
            Select Case grb.Name
                Case "grbEchoSB1"
                    UpdateEchoGrbBox(grb.Visible, GroupEnabledSB1, EchoGroupSB1)
                Case "grbEchoSB2"
                    UpdateEchoGrbBox(grb.Visible, GroupEnabledSB2, EchoGroupSB2)
                Case "grbEchoSB3"
                    UpdateEchoGrbBox(grb.Visible, GroupEnabledSB3, EchoGroupSB3)
                Case "grbEchoSB4"
                    UpdateEchoGrbBox(grb.Visible, GroupEnabledSB4, EchoGroupSB4)
            End Select
        Catch
        End Try
    End Sub

    Private Sub grbDynamic_VisibleChangedSB(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles grbDynamicSB1.VisibleChanged, grbDynamicSB2.VisibleChanged, grbDynamicSB3.VisibleChanged, grbDynamicSB4.VisibleChanged
        Dim grb As System.Windows.Forms.GroupBox
        Try
            ' The same rule as the MB blocks: each SB block's ESC1 and ESC2 fields are editable
            ' only while its dynamic box is visible.
            grb = CType(sender, System.Windows.Forms.GroupBox)
            Select Case grb.Name
                Case "grbDynamicSB1"
                    Me.ESC1SB1.valrevexDisableText = Not grb.Visible
                    Me.ESC2SB1.valrevexDisableText = Not grb.Visible
                Case "grbDynamicSB2"
                    Me.ESC1SB2.valrevexDisableText = Not grb.Visible
                    Me.ESC2SB2.valrevexDisableText = Not grb.Visible
                Case "grbDynamicSB3"
                    Me.ESC1SB3.valrevexDisableText = Not grb.Visible
                    Me.ESC2SB3.valrevexDisableText = Not grb.Visible
                Case "grbDynamicSB4"
                    Me.ESC1SB4.valrevexDisableText = Not grb.Visible
                    Me.ESC2SB4.valrevexDisableText = Not grb.Visible
            End Select
        Catch
        End Try
    End Sub
End Class
