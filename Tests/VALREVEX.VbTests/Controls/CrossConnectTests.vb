Imports VALREVEX.VALREVEX

Namespace Controls

    ''' <summary>
    ''' The CDAX cross-connect column (valrevexCrossConnectOld) on the stand-in unit: it shows a
    ''' drop port's channels, a channel assigned to a slot is reported and handed out by
    ''' Configure, and Undo gives the old value back.
    ''' </summary>
    Public Class CrossConnectTests

        <Fact>
        Public Sub Channel_AssignedToSlot_IsConfiguredAndUndone()
            Dim grp As New StandInGroup()
            grp.Points.Add(New StandInDatapoint("XpMode", {"Off", "Drop"}, "Drop", "Drop"))
            grp.Points.Add(New StandInDatapoint("NmsChan", Nothing, "0", "0"))
            grp.Points.Add(New StandInDatapoint("ChanBulk", Nothing, "0", "0"))
            grp.Points.Add(New StandInDatapoint("ChanP0", Nothing, Enumerable.Repeat("0", 24).ToArray()) With {.DpInitName = "ChanBulk"})
            Dim unit As New StandInUnit()
            unit.GroupList.Add(grp)

            Using xc As New valrevexCrossConnectOld()
                xc.valrevexDpName = "ChanP0" : xc.valrevexGrpIndex = 1
                Dim ctrl As DatapointCustomControl = xc
                Dim changes As Integer = 0
                AddHandler ctrl.OnValueChanged, Sub() changes += 1
                ctrl.Init(unit, grp.Data())
                Assert.False(ctrl.IsEdited)

                xc.AssignChannel(3, 2, 4, Global.VALREVEX.HairPinMode.None)   ' channel 4 to slot 3, channel 5
                Assert.Equal(Of Integer)(1, changes)
                Assert.True(ctrl.IsEdited)

                Dim values As Array = Nothing, indices As Array = Nothing
                ctrl.Configure(False, values, indices)
                Dim row As Integer = Array.IndexOf(Enumerable.Range(0, values.Length).Select(Function(i) CInt(indices.GetValue(i, 0)) = 3 AndAlso CInt(indices.GetValue(i, 1)) = 3).ToArray(), True)
                Assert.True(row >= 0)
                Assert.Equal(Of Integer)((3 << 5) + 4, CInt(values.GetValue(row)))

                ctrl.ConfigureDone(ConfigureResult.Failed)
                ctrl.Undo(values, indices)
                row = Array.IndexOf(Enumerable.Range(0, values.Length).Select(Function(i) CInt(indices.GetValue(i, 0)) = 3 AndAlso CInt(indices.GetValue(i, 1)) = 3).ToArray(), True)
                Assert.True(row >= 0)
                Assert.Equal(Of Integer)(0, CInt(values.GetValue(row)))
            End Using
        End Sub

        <Fact>
        Public Sub Undo_AfterANoChangeConfigure_GivesEachWriteItsOwnChannel()
            Dim grp As New StandInGroup()
            grp.Points.Add(New StandInDatapoint("XpMode", {"Off", "Drop"}, "Drop", "Drop"))
            grp.Points.Add(New StandInDatapoint("NmsChan", Nothing, "0", "0"))
            grp.Points.Add(New StandInDatapoint("ChanBulk", Nothing, "0", "0"))
            grp.Points.Add(New StandInDatapoint("ChanP0", Nothing, Enumerable.Repeat("0", 24).ToArray()) With {.DpInitName = "ChanBulk"})
            Dim unit As New StandInUnit()
            unit.GroupList.Add(grp)

            Using xc As New valrevexCrossConnectOld()
                xc.valrevexDpName = "ChanP0" : xc.valrevexGrpIndex = 1
                Dim ctrl As DatapointCustomControl = xc
                ctrl.Init(unit, grp.Data())
                Dim values As Array = Nothing, indices As Array = Nothing
                Dim channelOf = Function(ix As Array) Enumerable.Range(0, ix.GetLength(0)).Where(Function(i) CInt(ix.GetValue(i, 0)) = 3).Select(Function(i) CInt(ix.GetValue(i, 1))).Single()

                xc.AssignChannel(3, 2, 4, Global.VALREVEX.HairPinMode.None)
                ctrl.Configure(False, values, indices)
                ctrl.ConfigureDone(ConfigureResult.Done)
                xc.AssignChannel(5, 2, 6, Global.VALREVEX.HairPinMode.None)
                ctrl.Configure(False, values, indices)
                ctrl.ConfigureDone(ConfigureResult.NoChange)
                ctrl.Configure(False, values, indices)
                ctrl.ConfigureDone(ConfigureResult.Done)

                ctrl.Undo(values, indices)
                Assert.Equal(Of Integer)(5, channelOf(indices))
                ctrl.Undo(values, indices)
                Assert.Equal(Of Integer)(3, channelOf(indices))
            End Using
        End Sub

        <Fact>
        Public Sub PortMode_KeptWhenTheSlotsChangeAfterLoading()
            Dim grp As New StandInGroup()
            grp.Points.Add(New StandInDatapoint("XpMode", {"Off", "T1", "T1 Drop", "E1 Drop", "BITS", "BITS E1", "Optic", "Share Drop"}, "Share Drop", "Share Drop"))
            grp.Points.Add(New StandInDatapoint("NmsChan", Nothing, "0", "0"))
            grp.Points.Add(New StandInDatapoint("PortBulk", Nothing, "0", "0"))
            grp.Points.Add(New StandInDatapoint("ChanP0", Nothing, Enumerable.Repeat("0", 24).ToArray()) With {.DpInitName = "PortBulk"})
            Dim unit As New StandInUnit()
            unit.GroupList.Add(grp)

            Using xc As New valrevexCrossConnect()
                xc.valrevexDpName = "ChanP0" : xc.valrevexGrpIndex = 1
                Dim ctrl As DatapointCustomControl = xc
                ctrl.Init(unit, grp.Data())
                Dim portMode = xc.Controls.Find("PortModeComboBox", True).OfType(Of ComboBox)().Single()
                Assert.Equal(valrevexCrossConnect.UnitPortModes.ShareDrop, xc.SelectedPortMode)

                xc.SlotsAssigned = True
                Assert.Equal("Share Drop", portMode.Text)
                Assert.Equal(valrevexCrossConnect.UnitPortModes.ShareDrop, xc.SelectedPortMode)
                Assert.False(ctrl.IsEdited)
            End Using
        End Sub

    End Class

End Namespace
