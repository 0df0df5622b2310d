' Builds the STM1 unit screen: tabbed views of one unit's data, with receive-level alarm
' colouring, counters greyed by section or path state, and loopback mode options. Setting Unit
' clears both alarm flags and refreshes the current tab through the tab-change handler. The alert
' handlers store alarm state in shared fields, and UpdateOpticLevelReceivedBackColor turns those
' fields into colours. Repaints happen from the alerts only while tab 0 is showing; otherwise they
' wait until tab 0 is selected.
Imports System.ComponentModel
Imports Valrevex.Controls
Imports Valrevex.Service.Data
Imports VALREVEX.Service.Extensions


Partial Public Class STM1
    Inherits UnitBaseControl
    <CLSCompliant(False)>
    Protected Overrides Property Unit As IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(value As IUnit)
            Try
                ' Hidden while the new unit loads; the Finally block shows it again only if a unit
                ' was given, which still runs after Exit Property.
                MainTabControl.Visible = False
                lblUnitName.Text = "Unit loading..."
                ' Cleared so the previous unit's alarm colours do not carry over to the new one.
                m_OpticLevelAlarm = False
                m_OpticLevelFailAlarm = False
                MyBase.Unit = value
                If value Is Nothing Then Exit Property
                ' Called directly, with no sender, so the current tab is refreshed for the new
                ' unit.
                MainTabControl_SelectedIndexChanged(Nothing, Nothing)
            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                MainTabControl.Visible = Not (value Is Nothing)
            End Try
        End Set

    End Property

    Protected Overrides ReadOnly Property CanConfigureBothSides() As Boolean
        Get
            If Unit Is Nothing Then Return False
            If Unit.IsLocal Then Return False
            If UnitCompanion Is Nothing Then Return False
            If UnitCompanion.Id = 0 Then Return False
            ' Options may differ only while the companion's option is 22 or less; unit 20 with
            ' companion 23 returns False.
            If Unit.Option <> UnitCompanion.Option Then
                If UnitCompanion.Option > 22 Then Return False
            End If
            If Unit.Version <> UnitCompanion.Version Then Return False
            Return True
        End Get
    End Property
#Region "Handle Tabs with Data"
    Private Sub MainTabControl_SelectedIndexChanged(sender As Object, e As EventArgs)
        Try
            If Unit Is Nothing Then Exit Sub
            Dim DefaultTab As TabPage
            Dim DefaultTabIndex As Integer = MainTabControl.SelectedIndex
            Cursor = Cursors.WaitCursor
            DefaultTab = MainTabControl.TabPages(DefaultTabIndex)
            ' The tab stays hidden while SelectedCollectionIndex changes, and Finally restores it
            ' and the cursor even if that step throws.
            DefaultTab.Visible = False
            Try
                SelectedCollectionIndex = DefaultTabIndex
                ' Alert handlers skip repainting while another tab is shown, so the colours are
                ' reapplied when tab 0 comes back.
                If DefaultTabIndex = 0 Then
                    UpdateOpticLevelReceivedBackColor()
                End If
            Finally
                DefaultTab.Visible = True
                Cursor = Cursors.Default
            End Try

        Catch ex As Exception
            TransferError(ex, "MainTab Changed")
        End Try
    End Sub

#End Region

#Region "Optic Receive Level"
    Public Sub OnOpticLevelAlarmAlert(sender As valrevexAlert, Value As Object, Index As Integer)
        Try
            Dim WasAlarm As Boolean = CBool(Value)
            ' Repeated alerts with the same state return early. A new state is stored even off tab
            ' 0, so the later refresh uses it.
            If m_OpticLevelAlarm = WasAlarm Then Exit Sub
            m_OpticLevelAlarm = WasAlarm
            If MainTabControl.SelectedIndex <> 0 Then Exit Sub

            UpdateOpticLevelReceivedBackColor()
        Catch ex As Exception
            TransferError(ex, Name & ".OnSlotAssignedAlert")
        End Try
    End Sub
    Public Sub OnOpticLevelFailAlert(sender As valrevexAlert, Value As Object, Index As Integer)
        Try
            Dim WasAlarm As Boolean = CBool(Value)
            If m_OpticLevelFailAlarm = WasAlarm Then Exit Sub
            m_OpticLevelFailAlarm = WasAlarm
            If MainTabControl.SelectedIndex <> 0 Then Exit Sub

            UpdateOpticLevelReceivedBackColor()
        Catch ex As Exception
            TransferError(ex, Name & ".OnSlotAssignedAlert")
        End Try
    End Sub
    Private Sub UpdateOpticLevelReceivedBackColor()
        Try
            ' A fail alarm wins over a plain alarm: fail gives red on yellow, a plain alarm gives
            ' orange, and no alarm gives the default colours.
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
            ' Any failure falls back to neutral colours.
            OpticRcvLevel.BackColor = SystemColors.Control
            OpticRcvLevel.ForeColor = Color.Black
        End Try
    End Sub
    Private Sub OpticRcvLevel_TextChanged(sender As Object, e As EventArgs)
        ' The colours are reapplied each time a new level value is written to the box.
        UpdateOpticLevelReceivedBackColor()
    End Sub

#End Region

    Private Sub RegSectionStatus_TextChanged(sender As Object, e As EventArgs)
        Try
            If RegSectionStatus.Text = "" Then Exit Sub
            ' ValueTag turns the status text into a numeric state. Any failure is swallowed and
            ' leaves the counters as they were.
            Dim SectionState As Short = RegSectionStatus.ValueTag(RegSectionStatus.Text)
            B1Ber.valrevexDisableText = SectionState = 3
            B1Count.valrevexDisableText = SectionState = 3
        Catch
        End Try
    End Sub

    Private Sub MplexSectionStatus_TextChanged(sender As Object, e As EventArgs)
        Try
            If MplexSectionStatus.Text = "" Then Exit Sub
            Dim SectionState As Short = MplexSectionStatus.ValueTag(MplexSectionStatus.Text)
            ' Disabled on state 4 or when the B2 rate text starts with ">". Both conditions are
            ' always evaluated, because Or does not short-circuit.
            B2FebeBer.valrevexDisableText = SectionState = 4 Or B2Ber.Text.StartsWith(">")
            B2FebeCount.valrevexDisableText = SectionState = 4 Or B2Ber.Text.StartsWith(">")
        Catch
        End Try
    End Sub

    Private Sub PathStatus_TextChanged(sender As Object, e As EventArgs)
        Try
            If PathStatus.Text = "" Then Exit Sub
            Dim PathState As Short = PathStatus.ValueTag(PathStatus.Text)
            B3Ber.valrevexDisableText = PathState = 4 Or PathState = 7        'not valid once negative Hp LOP
            B3Count.valrevexDisableText = PathState = 4 Or PathState = 7      'not valid once negative Hp LOP
            ' Covers 4 to 7 inclusive, so state 5 disables only the FEBE fields, while 4 and 7
            ' disable all four.
            B3FebeBer.valrevexDisableText = PathState >= 4 And PathState <= 7 'negative Hp LOP or MS RDI
            B3FebeCount.valrevexDisableText = PathState >= 4 And PathState <= 7 'negative Hp LOP or MS RDI
        Catch
        End Try
    End Sub

    Private Sub TIFPortMode_SelectedValueChanged(sender As Object, e As EventArgs)
        Try
            Dim LoopBack As valrevexComboBox = sender
            Dim OldMode As Integer = ValrevexTIFport1.valrevexTifPortMode
            ' Each combo owns one bit of the port mode, picked by its array index. Example:
            ' OldMode 7 with index 1 and text ending "11" gives 7 And 5 = 5, clearing bit 2. Any
            ' other text ORs the bit back in.
            Dim FrameOK As Boolean = LoopBack.Text.EndsWith("11")
            Select Case LoopBack.valrevexDpArrayIndex
                Case 0
                    If FrameOK Then ValrevexTIFport1.valrevexTifPortMode = OldMode And 6 Else ValrevexTIFport1.valrevexTifPortMode = OldMode Or 1
                Case 1
                    If FrameOK Then ValrevexTIFport1.valrevexTifPortMode = OldMode And 5 Else ValrevexTIFport1.valrevexTifPortMode = OldMode Or 2
                Case 2
                    If FrameOK Then ValrevexTIFport1.valrevexTifPortMode = OldMode And 3 Else ValrevexTIFport1.valrevexTifPortMode = OldMode Or 4
            End Select
        Catch
        End Try
    End Sub

    Private Sub LoopbackMode_DropDown(sender As Object, e As EventArgs)
        Try
            Dim LoopBack As valrevexComboBox = sender
            ' Group index 0 or less skips the rebuild. Otherwise the datapoint is looked up in
            ' group index minus one.
            If LoopBack.valrevexGrpIndex <= 0 Then Exit Sub
            Dim LoopBackDp As IDatapoint = Unit.DatapointByName(LoopBack.valrevexGrpIndex - 1, LoopBack.valrevexDpName)
            If LoopBackDp Is Nothing Then Exit Sub
            Dim LoopBackValues() As Object = LoopBackDp.AllowedValues
            Dim LoopBackTags() As Byte = LoopBackDp.AllowedTags
            LoopBack.Items.Clear()
            For Tag As Integer = 0 To UBound(LoopBackValues)
                ' Only values whose tag is below 2 are listed, unless the unit is local, in which
                ' case every allowed value is listed. Tags are read at the same position as their
                ' values.
                If LoopBackTags(Tag) < 2 Or (Unit.IsLocal) Then LoopBack.Items.Add(CStr(LoopBackValues(Tag)))
            Next
        Catch
        End Try
    End Sub


End Class
