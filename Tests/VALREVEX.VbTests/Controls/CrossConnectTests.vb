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

    End Class

End Namespace
