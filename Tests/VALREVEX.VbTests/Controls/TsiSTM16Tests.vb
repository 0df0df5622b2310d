Imports VALREVEX.VALREVEX

Namespace Controls

    ''' <summary>
    ''' The STM-16 TSI grid (TsiSTM16 with Port X and the CBW ports A-F) on the stand-in unit: a TU
    ''' and a slot are assigned and unassigned, the change is reported, handed out by Configure and
    ''' given back by Undo.
    ''' </summary>
    Public Class TsiSTM16Tests

        Private Const Free As Integer = &HFFFF

        Private Shared Function Find(Of T As Control)(parent As Control, name As String) As T
            Return CType(parent.Controls.Find(name, True)(0), T)
        End Function

        <Fact>
        Public Sub TuAndSlotGrids_AssignAndUnassign_ConfigureAndUndo()
            Dim tuGrp As New StandInGroup()
            Dim tus = Enumerable.Repeat(CStr(Free), 21).ToArray()
            tus(1) = CStr(&H20D)    ' TU 2 on VC-4 #3, TUG-3 #2, TU-12 #5 (5 x 3 - 3 + 1)
            tuGrp.Points.Add(New StandInDatapoint("PortX", Nothing, tus))
            Dim slotGrp As New StandInGroup()
            slotGrp.Points.Add(New StandInDatapoint("SlotA", Nothing, Enumerable.Repeat("255", 24).ToArray()))
            Dim unit As New StandInUnit()
            unit.GroupList.Add(tuGrp)
            unit.GroupList.Add(slotGrp)

            Using tsi As New TsiSTM16()
                Dim portX = Find(Of Global.VALREVEX.valrevexTuPortStm16)(tsi, "PortX")
                portX.valrevexGrpIndex = 1
                Dim tuCtrl As DatapointCustomControl = portX
                Dim changes As Integer = 0
                AddHandler tuCtrl.OnValueChanged, Sub() changes += 1
                tuCtrl.Init(unit, tuGrp.Data())
                Assert.Equal("3,2,5", portX(2))
                Assert.Equal(Global.VALREVEX.DropPortState.TU12DropState, portX.State)

                portX.AssignTu(0, False, 1, 20, 2)      ' TU 1 to VC-4 #2, TUG-3 #3, TU-12 #21
                Assert.Equal("2,3,21", portX(1))
                Assert.True(portX.TugUsed(1, 2))
                portX.UnassignTu(1)
                Assert.Equal("-", portX(2))
                Assert.Equal(Of Integer)(2, changes)

                Dim values As Array = Nothing, indices As Array = Nothing
                tuCtrl.Configure(False, values, indices)
                Assert.Equal(Of Integer)(&H13E, CInt(values.GetValue(0)))
                Assert.Equal(Of Integer)(Free, CInt(values.GetValue(1)))
                tuCtrl.Undo(values, indices)
                Assert.Equal(Of Integer)(&H20D, CInt(values.GetValue(1)))
                Assert.Equal("3,2,5", portX(2))

                Dim portA = Find(Of CBWPortStm16)(tsi, "PortA")
                Dim slotCol = Find(Of Global.VALREVEX.valrevexSlotStm16)(portA, "PortSlot")
                slotCol.valrevexGrpIndex = 2
                Dim slotCtrl As DatapointCustomControl = slotCol
                slotCtrl.Init(unit, slotGrp.Data())
                slotCol.CbwMode = Global.VALREVEX.CbwModesSdh.AugN1x1to4
                Assert.Equal(12, slotCol.NumberOfRows)

                ' slot 3 carries TUG-3 #2 of VC-4 #6 as bulk; slot 4 is structured for TUs
                slotCol.AssignSlot(2, False, 5, 1, Global.VALREVEX.SlotTypesSdh.Tug3AsBulk)
                slotCol.AssignSlotType(3, Global.VALREVEX.SlotTypesSdh.Tug3AsTU)
                Assert.Equal("6,2", slotCol(3))
                Assert.Equal("TU", slotCol(4))
                Assert.True(slotCol.TugUsed(5, 1))
                slotCtrl.Configure(False, values, indices)
                Assert.Equal(Of Integer)(&H13, CInt(values.GetValue(0)))
                Assert.Equal(Of Integer)(&H1FF, CInt(values.GetValue(1)))   ' type 1 (TUs), no connection

                slotCol.UnassignSlot(2, True)
                Assert.False(slotCol.TugUsed(5, 1))
                slotCol.Restore()
                Assert.Equal("6,2", slotCol(3))
                slotCtrl.Undo(values, indices)
                Assert.Equal(Of Integer)(255, CInt(values.GetValue(0)))
                Assert.Equal("-", slotCol(3))
            End Using
        End Sub

    End Class

End Namespace
