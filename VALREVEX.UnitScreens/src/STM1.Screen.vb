' Shows an STM-1 aggregate unit on a tabbed screen, with the heading chosen from the unit's fibre
' format and the last digit of its option number. Two alert handlers store the optic-level alarm
' and fail-alarm flags. The received-level box is repainted from those flags only while the first
' tab is selected, and again whenever that tab is opened, so changes that arrive on other tabs
' catch up later. Section and path status boxes switch their related error-rate and count boxes to
' disabled text for certain status tags. Other handlers keep a three-bit TIF port mode in step
' with three combo boxes and filter the loopback choices for remote units.
Imports VALREVEX.Service.Enums
Imports VALREVEX.Service
Imports VALREVEX.Service.Extensions

Partial Public Class STM1
  Inherits UnitBaseControl

#Region "Public Properties"

  <CLSCompliant(False)>
  Protected Overrides Property Unit As Service.Data.IUnit
    '
    Get
      Return MyBase.Unit
    End Get

    Set(value As Service.Data.IUnit)
      ' The tabs are hidden and both alarm flags cleared before the base assignment, so a new unit
      ' never starts with the previous unit's alarm colours. The Finally block shows the tabs
      ' again only when a unit was given, even if the heading logic throws.
      Try
        MainTabControl.Visible = False
        lblUnitName.Text = "STM-1 Aggregate loading..."
        m_OpticLevelAlarm = False
        m_OpticLevelFailAlarm = False
        '
        MyBase.Unit = value
        '
        If value Is Nothing Then Exit Property
        '
        Select Case value.FibreDataFormat
          Case FibreFormats.SDH
            lblUnitName.Text = "STM-1 Aggregate (86432)"
          Case FibreFormats.TS1
            ' Only the last decimal digit of UnitOption picks the suffix. For example, option 32
            ' gives 32 Mod 10 = 2, which is "-22" under TS1 or "-32" under TS0; any other digit
            ' falls back to the plain heading.
            Select Case (UnitOption Mod 10)
              Case 1
                lblUnitName.Text = "STM-1 Aggregate (86432-21)"
              Case 2
                lblUnitName.Text = "STM-1 Aggregate (86432-22)"
              Case Else
                lblUnitName.Text = "STM-1 Aggregate (86432)"
            End Select
          Case FibreFormats.TS0
            Select Case (UnitOption Mod 10)
              Case 1
                lblUnitName.Text = "STM-1 Aggregate (86432-31)"
              Case 2
                lblUnitName.Text = "STM-1 Aggregate (86432-32)"
              Case Else
                lblUnitName.Text = "STM-1 Aggregate (86432)"
            End Select
          Case Else
            lblUnitName.Text = "STM-1 Aggregate (86432)"
        End Select
      Catch ex As Exception
        TransferError(ex, "Unit set")
      Finally
        MainTabControl.Visible = (Not (value Is Nothing))
      End Try
    End Set
    '
  End Property

  ''' <summary>
  ''' True only for a remote unit with a companion whose ID is not 0 and whose Option either equals
  ''' this unit's or is 22 or less. For example, with Unit.Option 21, a companion option of 23 gives
  ''' False and 22 gives True.
  ''' </summary>
  Protected Overrides ReadOnly Property CanConfigureBothSides As Boolean
    '
    Get
      '
      If Unit Is Nothing Then Return False
      If Unit.IsLocal Then Return False
      '
      If UnitCompanion Is Nothing Then Return False
      If UnitCompanion.ID = 0 Then Return False
      If Unit.Option <> UnitCompanion.Option Then
        If UnitCompanion.Option > 22 Then Return False
      End If
      Return True
    End Get
    '
  End Property

#End Region

#Region "MainTab Events"

  Private Sub MainTabControl_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)
    '
    Try
      If Unit Is Nothing Then Exit Sub
      '
      Dim newIndex As Int32 = MainTabControl.SelectedIndex
      '
      Cursor = Cursors.WaitCursor
      '
      Dim page As TabPage = MainTabControl.TabPages.Item(newIndex)
      ' The page stays hidden while SelectedCollectionIndex is switched and, for the first tab,
      ' the optic box is recoloured; it is then shown again.
      page.Visible = False
      SelectedCollectionIndex = newIndex
      '
      If newIndex = 0 Then UpdateOpticLevelReceivedBackColor()
      page.Visible = True
      '
      Cursor = Cursors.Default
    Catch ex As Exception
      TransferError(ex, "MainTab Changed")
    End Try
    '
  End Sub

#End Region

#Region "Alert Processing"

  Public Sub OnOpticLevelAlarmAlert(sender As valrevexAlert, ByVal Value As Object, Index As Int32)
    Try
      Dim newAlarm As Boolean = CBool(Value)
      ' A repeated alert carrying the same value exits before any repaint. A Value that CBool
      ' cannot convert throws and goes to TransferError.
      If m_OpticLevelAlarm = newAlarm Then Exit Sub
      m_OpticLevelAlarm = newAlarm
      If MainTabControl.SelectedIndex = 0 Then UpdateOpticLevelReceivedBackColor()
    Catch ex As Exception
      TransferError(ex, Me.Name & ".OnSlotAssignedAlert")

    End Try
  End Sub

  Public Sub OnOpticLevelFailAlert(sender As valrevexAlert, ByVal Value As Object, Index As Int32)
    Try
      Dim newAlarm As Boolean = CBool(Value)
      If m_OpticLevelFailAlarm = newAlarm Then Exit Sub
      m_OpticLevelFailAlarm = newAlarm
      If MainTabControl.SelectedIndex = 0 Then UpdateOpticLevelReceivedBackColor()
    Catch ex As Exception
      TransferError(ex, Me.Name & ".OnSlotAssignedAlert")

    End Try
  End Sub

  Private Sub UpdateOpticLevelReceivedBackColor()
    Try

      ' The fail alarm takes priority and gives yellow on red. Otherwise the text is black, on
      ' orange when only the level alarm is set, or on the control colour when neither is set. The
      ' Catch block falls back to that neutral pair.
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
      OpticRcvLevel.BackColor = SystemColors.Control
      OpticRcvLevel.ForeColor = Color.Black
    End Try

  End Sub

  ''' <summary>
  ''' Recolouring on every text change reapplies the alarm colours each time the value box is
  ''' refreshed.
  ''' </summary>
  Private Sub OpticRcvLevel_TextChanged(sender As System.Object, e As System.EventArgs) Handles OpticRcvLevel.TextChanged
    UpdateOpticLevelReceivedBackColor()
  End Sub

#End Region

#Region "dpArray Processing"
  Private Sub RegSectionStatus_TextChanged(sender As System.Object, e As System.EventArgs) Handles RegSectionStatus.TextChanged
    '
    Try

      ' Empty text is skipped. ValueTag turns the displayed text into its status tag, and tag 3
      ' (Loss) disables both B1 boxes. Any exception is swallowed and the boxes keep their current
      ' state.
      If Not RegSectionStatus.Text = "" Then
        Dim Status As Int16 = RegSectionStatus.ValueTag(RegSectionStatus.Text)
        B1Ber.valrevexDisableText = (Status = eSectionStatus.Loss)
        B1Count.valrevexDisableText = (Status = eSectionStatus.Loss)
      End If
    Catch
    End Try
    '
  End Sub

  ''' <summary>
  ''' This handler also runs on B2Ber text changes because the FEBE boxes depend on it: they are
  ''' disabled on misconnection or when B2Ber starts with "&gt;".
  ''' </summary>
  Private Sub MplexSectionStatus_TextChanged(sender As System.Object, e As System.EventArgs) Handles MplexSectionStatus.TextChanged, B2Ber.TextChanged
    '
    Try
      If Not MplexSectionStatus.Text = "" Then
        Dim Status As Int16 = MplexSectionStatus.ValueTag(MplexSectionStatus.Text)
        B2FebeBer.valrevexDisableText = (Status = Enums.eSectionStatus.Misconnection) Or (B2Ber.Text.StartsWith(">"))
        B2FebeCount.valrevexDisableText = (Status = Enums.eSectionStatus.Misconnection) Or (B2Ber.Text.StartsWith(">"))
      End If
    Catch
    End Try
  End Sub

  Private Sub PathStatus_TextChanged(sender As System.Object, e As System.EventArgs) Handles PathStatus.TextChanged, B3Ber.TextChanged
    '
    Try
      If Not PathStatus.Text = "" Then
        Dim Status As Int16 = PathStatus.ValueTag(PathStatus.Text)
        ' B3Ber and B3Count are disabled only for tags 4 and 7. The FEBE pair is disabled for
        ' every tag from 4 to 7 inclusive, so tags 5 and 6 disable the FEBE pair alone.
        B3Ber.valrevexDisableText = ((Status = Enums.eSectionStatus.Misconnection) Or (Status = Enums.eSectionStatus.UnequippedSignalLabel))
        B3Count.valrevexDisableText = ((Status = Enums.eSectionStatus.Misconnection) Or (Status = Enums.eSectionStatus.UnequippedSignalLabel))
        B3FebeBer.valrevexDisableText = ((Status >= Enums.eSectionStatus.Misconnection) And (Status <= Enums.eSectionStatus.UnequippedSignalLabel))
        B3FebeCount.valrevexDisableText = ((Status >= Enums.eSectionStatus.Misconnection) And (Status <= Enums.eSectionStatus.UnequippedSignalLabel))

      End If
    Catch
    End Try
    '
  End Sub
#End Region

#Region "TIF mode Processing"
  ''' <summary>
  ''' valrevexTifPortMode is handled as a mask with one bit per combo (index 0 is bit 1, index 1 is
  ''' bit 2, index 2 is bit 4). Text ending in "11" clears that combo's bit by And with the other
  ''' two bits, and any other text sets it. For example, mode 7 with index 1 choosing an "11" entry
  ''' gives 7 And 5 = 5.
  ''' </summary>
  Private Sub TIFPortMode_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles TIFPortMode1.SelectedValueChanged, TIFPortMode2.SelectedValueChanged, TIFPortMode3.SelectedValueChanged
    Try
      Dim ctl As valrevexComboBox = DirectCast(sender, valrevexComboBox)
      '
      Dim ShowThresholds As Int32, IsDualChip As Boolean
      ShowThresholds = ValrevexTIFport1.valrevexTifPortMode
      IsDualChip = (ctl.Text.EndsWith("11"))

      Select Case ctl.valrevexDpArrayIndex
        Case 0
          If IsDualChip Then
            ValrevexTIFport1.valrevexTifPortMode = (ShowThresholds And 6)
          Else
            ValrevexTIFport1.valrevexTifPortMode = (ShowThresholds Or 1)
          End If
        Case 1
          If IsDualChip Then
            ValrevexTIFport1.valrevexTifPortMode = (ShowThresholds And 5)
          Else
            ValrevexTIFport1.valrevexTifPortMode = (ShowThresholds Or 2)
          End If
        Case 2
          If IsDualChip Then
            ValrevexTIFport1.valrevexTifPortMode = (ShowThresholds And 3)
          Else
            ValrevexTIFport1.valrevexTifPortMode = (ShowThresholds Or 4)
          End If

      End Select
    Catch
    End Try
  End Sub
#End Region

#Region "Legacy Units Open Loopback Processing"

  Private Sub LoopbackMode_DropDown(sender As System.Object, e As System.EventArgs) Handles LoopbackMode.DropDown
    '
    Try
      Dim ctl As valrevexComboBox = DirectCast(sender, valrevexComboBox)
      ' A group index of 0 or less leaves the list unchanged. Otherwise the datapoint is looked up
      ' with the group index minus one.
      If ctl.valrevexGrpIndex <= 0 Then Exit Sub
      Dim dp As Service.Data.IDatapoint = Unit.DatapointByName((ctl.valrevexGrpIndex - 1), ctl.valrevexDpName)
      If dp IsNot Nothing Then
        Dim FormattedValues() As Object = dp.AllowedValues
        Dim Tags() As Byte = dp.AllowedTags
        ctl.Items.Clear()
        For Counter As Int32 = 0 To UBound(FormattedValues)
          ' Local units get every allowed value. Remote units keep only the values whose matching
          ' tag is below 2.
          If (Tags(Counter) < 2) Or (Unit.IsLocal) Then
            ctl.Items.Add(CStr(FormattedValues(Counter)))
          End If
        Next
      End If
    Catch
    End Try
    '
  End Sub
#End Region

End Class

Namespace Global.VALREVEX.Service.Enums

  ' The section and path status tags the STM-1 screen compares against (STM1.ScreenOlderCopy.vb, the other copy of
  ' these handlers, tests the same tags as 3, 4 and 7: loss of signal, misconnection, unequipped).
  Public Enum eSectionStatus As Short
    ''' <summary>
    ''' Declared As Short so the members compare directly with the Int16 tags that ValueTag returns.
    ''' </summary>
    Loss = 3
    Misconnection = 4
    UnequippedSignalLabel = 7
  End Enum

End Namespace
