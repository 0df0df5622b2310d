Imports VALREVEX.VALREVEX

Namespace Controls

    ''' <summary>
    ''' The datapoint-control job on the stand-in unit: Init shows the datapoint's value, a user
    ''' change is reported through OnValueChanged, Configure hands the new value out and Undo hands
    ''' the old one back.
    ''' </summary>
    Public Class DatapointControlTests

        Private Shared Function MakeUnit(dp As StandInDatapoint, ByRef grp As StandInGroup) As StandInUnit
            Dim unit As New StandInUnit()
            grp = New StandInGroup()
            grp.Points.Add(New StandInDatapoint("Other", Nothing, "0"))
            grp.Points.Add(dp)
            unit.GroupList.Add(grp)
            Return unit
        End Function

        Private Shared Sub CheckConfigureAndUndo(ctrl As DatapointCustomControl, newValue As Object, oldValue As Object)
            Assert.True(ctrl.IsEdited)
            Assert.Equal(Of Integer)(1, ctrl.ConfigureCount(False))
            Dim values As Array = Nothing, indices As Array = Nothing
            ctrl.Configure(False, values, indices)
            Assert.Equal(CStr(newValue), CStr(values.GetValue(0)))
            Assert.Equal(Of Integer)(1, CInt(indices.GetValue(0, 0)))   ' zero-based datapoint index
            Assert.Equal(Of Integer)(1, CInt(indices.GetValue(0, 1)))   ' array index
            ctrl.ConfigureDone(ConfigureResult.Failed)
            Assert.Equal(Of Integer)(1, ctrl.UndoCount)
            ctrl.Undo(values, indices)
            Assert.Equal(CStr(oldValue), CStr(values.GetValue(0)))
        End Sub

        <Fact>
        Public Sub ComboBox_ShowsValue_ReportsChange_ConfiguresAndUndoes()
            Dim grp As StandInGroup = Nothing
            Dim unit = MakeUnit(New StandInDatapoint("Mode", {"Off", "On", "Auto"}, "Off", "On"), grp)
            Dim cb As New valrevexComboBox()
            cb.valrevexDpName = "Mode" : cb.valrevexGrpIndex = 1 : cb.valrevexDpArrayIndex = 1
            Dim ctrl As DatapointCustomControl = cb
            Dim changes As Integer = 0
            AddHandler ctrl.OnValueChanged, Sub() changes += 1
            ctrl.Init(unit, grp.Data())
            Assert.Equal("On", cb.Text)
            Assert.False(ctrl.IsEdited)

            cb.SelectedIndex = cb.Items.IndexOf("Auto")
            Assert.Equal(Of Integer)(1, changes)
            CheckConfigureAndUndo(ctrl, "Auto", "On")
        End Sub

        <Fact>
        Public Sub CheckBox_ShowsValue_ReportsChange_ConfiguresAndUndoes()
            Dim grp As StandInGroup = Nothing
            ' Allowed value 0 is the checked state and value 1 the unchecked one.
            Dim unit = MakeUnit(New StandInDatapoint("Enable", {"Enabled", "Disabled"}, "Enabled", "Disabled") With {.DpType = Global.VALREVEX.Service.Enums.DatapointTypes.EDITTEXT}, grp)
            Dim chk As New valrevexCheckBox()
            chk.valrevexDpName = "Enable" : chk.valrevexGrpIndex = 1 : chk.valrevexDpArrayIndex = 1
            Dim ctrl As DatapointCustomControl = chk
            Dim changes As Integer = 0
            AddHandler ctrl.OnValueChanged, Sub() changes += 1
            ctrl.Init(unit, grp.Data())
            Assert.False(chk.Checked)

            chk.Checked = True
            Assert.Equal(Of Integer)(1, changes)
            CheckConfigureAndUndo(ctrl, "Enabled", "Disabled")
        End Sub

        <Fact>
        Public Sub SpinBoxInt_ShowsValue_ReportsChange_ConfiguresAndUndoes()
            Dim grp As StandInGroup = Nothing
            Dim unit = MakeUnit(New StandInDatapoint("Level", Nothing, "0", "12"), grp)
            Dim spin As New valrevexSpinBoxInt()
            spin.valrevexDpName = "Level" : spin.valrevexGrpIndex = 1 : spin.valrevexDpArrayIndex = 1
            spin.valrevexDpMin = 0 : spin.valrevexDpMax = 100
            spin.Maximum = 100
            Dim ctrl As DatapointCustomControl = spin
            Dim changes As Integer = 0
            AddHandler ctrl.OnValueChanged, Sub() changes += 1
            ctrl.Init(unit, grp.Data())
            Assert.Equal(12D, spin.Value)

            spin.Value = 20
            Assert.True(changes >= 1)
            CheckConfigureAndUndo(ctrl, 20, 12)
        End Sub

        <Fact>
        Public Sub SpinBoxInt_ValueOutsideDatapointRange_IsRolledBack()
            Dim grp As StandInGroup = Nothing
            Dim unit = MakeUnit(New StandInDatapoint("Level", Nothing, "0", "12"), grp)
            Dim spin As New valrevexSpinBoxInt()
            spin.valrevexDpName = "Level" : spin.valrevexGrpIndex = 1 : spin.valrevexDpArrayIndex = 1
            spin.valrevexDpMin = 0 : spin.valrevexDpMax = 50
            spin.Maximum = 100
            Dim ctrl As DatapointCustomControl = spin
            ctrl.Init(unit, grp.Data())
            spin.Value = 60
            Assert.Equal(12D, spin.Value)
            Assert.False(ctrl.IsEdited)
        End Sub

        <Fact>
        Public Sub SpinBoxInt_ServerValueAboveMaximum_LaterChangesAreStillReported()
            Dim grp As StandInGroup = Nothing
            Dim unit = MakeUnit(New StandInDatapoint("Level", Nothing, "0", "150"), grp)
            Dim spin As New valrevexSpinBoxInt()
            spin.valrevexDpName = "Level" : spin.valrevexGrpIndex = 1 : spin.valrevexDpArrayIndex = 1
            spin.valrevexDpMin = 0 : spin.valrevexDpMax = 100
            spin.Maximum = 100
            Dim ctrl As DatapointCustomControl = spin
            Dim changes As Integer = 0
            AddHandler ctrl.OnValueChanged, Sub() changes += 1
            ctrl.Init(unit, grp.Data())

            spin.Value = 20
            Assert.True(changes >= 1)
            Assert.True(ctrl.IsEdited)
        End Sub

        <Fact>
        Public Sub TextBox_ShowsValue_ReportsChange_ConfiguresAndUndoes()
            Dim grp As StandInGroup = Nothing
            Dim unit = MakeUnit(New StandInDatapoint("Name", Nothing, "", "North"), grp)
            Dim txt As New valrevexTextBox()
            txt.valrevexDpName = "Name" : txt.valrevexGrpIndex = 1 : txt.valrevexDpArrayIndex = 1
            Dim ctrl As DatapointCustomControl = txt
            Dim changes As Integer = 0
            AddHandler ctrl.OnValueChanged, Sub() changes += 1
            ctrl.Init(unit, grp.Data())
            Assert.Equal("North", txt.Text)

            txt.Text = "South"
            Assert.True(changes >= 1)
            CheckConfigureAndUndo(ctrl, "South", "North")
        End Sub

        <Fact>
        Public Sub DatePicker_ShowsStoredDate_ConfiguresPickedDate()
            Dim grp As StandInGroup = Nothing
            Dim stored As New Date(2024, 3, 5), picked As New Date(2025, 6, 7)
            Dim unit = MakeUnit(New StandInDatapoint("Installed", Nothing, "0", CStr(stored.Ticks)), grp)
            Dim dtp As New valrevexDatePicker()
            dtp.valrevexDpName = "Installed" : dtp.valrevexGrpIndex = 1 : dtp.valrevexDpArrayIndex = 1
            Dim ctrl As DatapointCustomControl = dtp
            ctrl.Init(unit, grp.Data())
            Assert.Equal(stored, dtp.Value)

            dtp.Value = picked
            CheckConfigureAndUndo(ctrl, picked.Ticks, stored.Ticks)
        End Sub

        <Fact>
        Public Sub TimePicker_ShowsStoredTime_ConfiguresPickedTime()
            Dim grp As StandInGroup = Nothing
            Dim stored As New Date(2024, 3, 5, 8, 15, 0), picked As New Date(2024, 3, 5, 17, 40, 0)
            Dim unit = MakeUnit(New StandInDatapoint("StartTime", Nothing, "0", CStr(stored.Ticks)), grp)
            Dim tp As New valrevexTimePicker()
            tp.valrevexDpName = "StartTime" : tp.valrevexGrpIndex = 1 : tp.valrevexDpArrayIndex = 1
            Dim ctrl As DatapointCustomControl = tp
            Dim changes As Integer = 0
            AddHandler ctrl.OnValueChanged, Sub() changes += 1
            ctrl.Init(unit, grp.Data())
            Assert.Equal(stored, tp.Value)

            tp.Value = picked
            Assert.Equal(Of Integer)(1, changes)
            CheckConfigureAndUndo(ctrl, picked.Ticks, stored.Ticks)
        End Sub

        <Fact>
        Public Sub Label_ShowsValueAndFollowsRefresh_WithoutEdits()
            Dim grp As StandInGroup = Nothing
            Dim dp As New StandInDatapoint("Status", Nothing, "0", "Alarm")
            Dim unit = MakeUnit(dp, grp)
            Dim lbl As New valrevexLabel()
            lbl.valrevexDpName = "Status" : lbl.valrevexGrpIndex = 1 : lbl.valrevexDpArrayIndex = 1
            Dim ctrl As DatapointCustomControl = lbl
            ctrl.Init(unit, grp.Data())
            Assert.Equal("Alarm", lbl.Text)
            dp.DpValues = {"0", "OK"}
            ctrl.RefreshFromArray(grp.Data())
            Assert.Equal("OK", lbl.Text)
            Assert.False(ctrl.IsEdited)
            Assert.Equal(Of Integer)(0, ctrl.ConfigureCount(False))
        End Sub

        <Fact>
        Public Sub Label_DateFormat_ShowsTheStoredDate()
            Dim grp As StandInGroup = Nothing
            Dim unit = MakeUnit(New StandInDatapoint("Installed", Nothing, "0", "2024-03-05 14:30:00"), grp)
            Dim lbl As New valrevexLabel()
            lbl.valrevexDpName = "Installed" : lbl.valrevexGrpIndex = 1 : lbl.valrevexDpArrayIndex = 1
            lbl.FormatToType = valrevexLabel.FormatType.ToDate
            Dim ctrl As DatapointCustomControl = lbl
            ctrl.Init(unit, grp.Data())
            Assert.Equal(New DateTime(2024, 3, 5).ToString("MMMM dd, yyyy"), lbl.Text)
        End Sub

        <Theory>
        <InlineData(valrevexLabel.FormatType.ToDate)>
        <InlineData(valrevexLabel.FormatType.ToTime)>
        Public Sub Label_DateAndTimeFormats_ShowADateStoredAsTicks(format As valrevexLabel.FormatType)
            Dim grp As StandInGroup = Nothing
            Dim stored As New DateTime(2024, 3, 5, 14, 30, 0)
            Dim unit = MakeUnit(New StandInDatapoint("Installed", Nothing, "0", CStr(stored.Ticks)), grp)
            Dim lbl As New valrevexLabel()
            lbl.valrevexDpName = "Installed" : lbl.valrevexGrpIndex = 1 : lbl.valrevexDpArrayIndex = 1
            lbl.FormatToType = format
            Dim ctrl As DatapointCustomControl = lbl
            ctrl.Init(unit, grp.Data())
            Assert.Equal(If(format = valrevexLabel.FormatType.ToDate, stored.ToString("MMMM dd, yyyy"), stored.TimeOfDay.ToString()), lbl.Text)
        End Sub

        <Fact>
        Public Sub GridColumn_RowsAddedWhileColoursOff_ResetClearsEveryRow()
            Dim col As New GridColumn()
            col.EnableCustomColors = True
            col.EnableCustomColors = False
            col.NumberOfRows = 4
            col(4) = "Alarm"
            col.Reset()
            Assert.Null(col(4))
        End Sub

        <Fact>
        Public Sub JvtData_JifModeWithV5Location_ShowsTheTable()
            Dim grp As StandInGroup = Nothing
            Dim unit = MakeUnit(New StandInDatapoint("JvtDataTable", Nothing, Enumerable.Repeat("26", 144).ToArray()), grp)
            grp.Points.Add(New StandInDatapoint("JvtV5Loc", Nothing, "0"))
            Dim jvt As New valrevexJvtData()
            jvt.valrevexDpName = "JvtDataTable" : jvt.valrevexGrpIndex = 1 : jvt.valrevexDpV5Location = "JvtV5Loc"
            jvt.valrevexJifMode = valrevexJvtData.JifModes.JIF
            Dim ctrl As DatapointCustomControl = jvt
            ctrl.Init(unit, grp.Data())
            Assert.Equal("1A", jvt.Controls.Find("B1F1R1", True).Single().Text)
            Assert.Equal("1A", jvt.Controls.Find("B3F4R9", True).Single().Text)
        End Sub

        ''' <summary>
        ''' A unit whose one group serves the channel table without modes on the port of the datapoint
        ''' letter: 24 FXS channels, online, not forced, with the given priorities (True is Left), and
        ''' that many JVTs online in share drop with a slot.
        ''' </summary>
        Private Shared Function NoModeTableUnit(letter As String, jvts As Integer, priorities As String()) As StandInUnit
            Dim grp As New StandInGroup()
            For Each dp In {"ChanType=FXS", "ChanStatus=OK", "ChanOnline=True", "ChanAis=False", "ChanForce=False"}
                grp.Points.Add(New StandInDatapoint(dp.Split("="c)(0) & letter, Nothing, Enumerable.Repeat(dp.Split("="c)(1), 24).ToArray()))
            Next
            grp.Points.Add(New StandInDatapoint("ChanPriority" & letter, Nothing, priorities))
            grp.Points.Add(New StandInDatapoint("ClrChanTables", Nothing, "False"))
            grp.Points.Add(New StandInDatapoint("JvtOnline", Nothing, Enumerable.Repeat("True", jvts).ToArray()))
            grp.Points.Add(New StandInDatapoint("JvtMode", Nothing, Enumerable.Repeat("2", jvts).ToArray()))   ' share drop
            grp.Points.Add(New StandInDatapoint("JvtSlotAssigned", Nothing, Enumerable.Repeat("True", jvts).ToArray()))
            Dim unit As New StandInUnit()
            unit.GroupList.Add(grp)
            Return unit
        End Function

        ''' <summary>
        ''' The channel table without modes on a port past the four DS0 ports (index 4, datapoint
        ''' letter O): a channel forced by a paste (the screen's Paste hands each value to the control's
        ''' SetValue) is configured without an error, and its undo turns the force off again.
        ''' </summary>
        <Fact>
        Public Sub ChTblJifsNoMode_ForceOnPort4_ConfiguresAndUndoes()
            Dim unit = NoModeTableUnit("O", 5, Enumerable.Repeat("True", 24).ToArray())
            Dim grp = CType(unit.GroupList(0), StandInGroup)
            Dim table As New valrevexChTblJifsNoMode()
            table.valrevexGrpIndex = 1 : table.PortIndex = 4
            Dim ctrl As DatapointCustomControl = table
            Dim errors As New List(Of String)
            AddHandler ctrl.OnError, Sub(ex, comment) errors.Add(comment & ": " & ex.Message)
            ctrl.Init(unit, grp.Data())

            ' ChanForceO is datapoint 4, one-based 5 as DatapointAndArrayIndices lists it.
            GetType(valrevexChTblJifsNoMode).GetMethod("SetValue", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(table, New Object() {5S, 1S, "True"})
            Assert.True(ctrl.IsEdited)
            Dim values As Array = Nothing, indices As Array = Nothing
            ctrl.Configure(False, values, indices)
            Assert.Equal(True, values.GetValue(0))
            Assert.Empty(errors)
            Assert.Equal(Of Integer)(1, ctrl.UndoCount)
            ctrl.Undo(values, indices)
            Assert.Equal(False, values.GetValue(0))
            Assert.Equal(Of Integer)(4, CInt(indices.GetValue(0, 0)))   ' ChanForceO
            Assert.Equal(Of Integer)(1, CInt(indices.GetValue(0, 1)))   ' channel 2
        End Sub

        ''' <summary>
        ''' The channel table without modes on port 0 (letter S) whose priority datapoint names no init
        ''' datapoint, so there is no bulk datapoint: "Set all channels Right" of the priority menu, or a
        ''' paste of Left into channel 5, the one Right channel, so that all 24 agree, is configured on
        ''' the priority datapoint (ChanPriorityS, index 5), one entry per changed channel.
        ''' </summary>
        <Theory>
        <InlineData(-1, 24)>
        <InlineData(4, 1)>
        Public Sub ChTblJifsNoMode_AllPrioritiesEqualWithoutInitDatapoint_AreConfiguredPerChannel(rightChannel As Integer, writes As Integer)
            Dim priorities = Enumerable.Repeat("True", 24).ToArray()
            If rightChannel >= 0 Then priorities(rightChannel) = "False"
            Dim unit = NoModeTableUnit("S", 4, priorities)
            Dim grp = CType(unit.GroupList(0), StandInGroup)
            Dim table As New valrevexChTblJifsNoMode()
            table.valrevexGrpIndex = 1 : table.PortIndex = 0
            Dim ctrl As DatapointCustomControl = table
            ctrl.Init(unit, grp.Data())

            Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
            If rightChannel < 0 Then
                CType(GetType(valrevexChTblJifsNoMode).GetProperty("cmPriority", flags).GetValue(table), System.Windows.Forms.ContextMenu).MenuItems(4).PerformClick()
            Else
                GetType(valrevexChTblJifsNoMode).GetMethod("SetValue", flags).Invoke(table, New Object() {6S, CShort(rightChannel), "True"})
            End If
            Dim values As Array = Nothing, indices As Array = Nothing
            ctrl.Configure(False, values, indices)
            Assert.Equal(Enumerable.Repeat(5, writes), Enumerable.Range(0, values.Length).Select(Function(i) CInt(indices.GetValue(i, 0))))
        End Sub

    End Class

End Namespace
