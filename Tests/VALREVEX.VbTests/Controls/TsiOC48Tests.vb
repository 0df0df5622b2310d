Imports VALREVEX.VALREVEX

Namespace Controls

    ''' <summary>
    ''' The OC-48 TSI grid (TsiOC48 with Port X and the CBW ports A-F) on the stand-in unit: a VT
    ''' and a slot are assigned and unassigned, the change is reported, handed out by Configure and
    ''' given back by Undo.
    ''' </summary>
    Public Class TsiOC48Tests

        Private Const Free As Integer = &HFFFF

        Private Shared Function Find(Of T As Control)(parent As Control, name As String) As T
            Return CType(parent.Controls.Find(name, True)(0), T)
        End Function

        <Fact>
        Public Sub VtAndSlotGrids_AssignAndUnassign_ConfigureAndUndo()
            Dim vtGrp As New StandInGroup()
            Dim vts = Enumerable.Repeat(CStr(Free), 28).ToArray()
            vts(1) = CStr(&H906)    ' VT 2 on STS-3 #2, STS-1 #3, VT 6
            vtGrp.Points.Add(New StandInDatapoint("PortX", Nothing, vts))
            Dim slotGrp As New StandInGroup()
            slotGrp.Points.Add(New StandInDatapoint("SlotA", Nothing, Enumerable.Repeat("255", 24).ToArray()))
            Dim unit As New StandInUnit()
            unit.GroupList.Add(slotGrp)                ' group 1: the slots
            For i As Integer = 2 To 4
                unit.GroupList.Add(New StandInGroup())
            Next
            unit.GroupList.Add(vtGrp)                  ' group 5, as TsiOC48's designer binds Port X

            Using tsi As New TsiOC48()
                Dim portX = Find(Of Global.VALREVEX.valrevexVtPortOC48)(tsi, "PortX")
                Dim vtCtrl As DatapointCustomControl = portX
                Dim changes As Integer = 0
                AddHandler vtCtrl.OnValueChanged, Sub() changes += 1
                vtCtrl.Init(unit, vtGrp.Data())
                Assert.Equal("2,3,6", portX(2))
                Assert.Equal(Global.VALREVEX.DropPortState.VtUnassignedCell, portX.State)

                portX.AssignVt(0, False, (0 << 2) + 3, 9)     ' VT 1 to STS-3 #4, STS-1 #1, VT 10
                Assert.Equal("4,1,10", portX(1))
                Assert.True(portX.StsUsed(3, 0))
                portX.UnassignVt(1)
                Assert.Equal("-", portX(2))
                Assert.Equal(Of Integer)(2, changes)

                Dim values As Array = Nothing, indices As Array = Nothing
                vtCtrl.Configure(False, values, indices)
                Assert.Equal(Of Integer)(&H30A, CInt(values.GetValue(0)))
                Assert.Equal(Of Integer)(Free, CInt(values.GetValue(1)))
                vtCtrl.Undo(values, indices)
                Assert.Equal(Of Integer)(&H906, CInt(values.GetValue(1)))
                Assert.Equal("2,3,6", portX(2))

                Dim portA = Find(Of CBWPortOc48)(tsi, "PortA")
                Dim slotCol = Find(Of Global.VALREVEX.valrevexSlotsOC48)(portA, "PortSlot")
                slotCol.valrevexGrpIndex = 1
                Dim slotCtrl As DatapointCustomControl = slotCol
                slotCtrl.Init(unit, slotGrp.Data())
                slotCol.CbwMode = Global.VALREVEX.CbwModes.OC12
                Assert.Equal(12, slotCol.NumberOfRows)
                Dim info As New Global.VALREVEX.CParentInfo()
                info.SetSTSBulk(5 * 3 + 1, True)
                slotCol.ParentInfo = info

                ' slot 3 carries the bulk STS-1 #2 of STS-3 #6
                slotCol.AssignSlot(2, False, 5, 1, Global.VALREVEX.SlotTypes.bulkSPE)
                Assert.Equal("VT6,2", slotCol(3))
                Assert.True(slotCol.StsUsed(5, 1))
                slotCtrl.Configure(False, values, indices)
                Assert.Equal(Of Integer)(&H113, CInt(values.GetValue(0)))   ' type 1 (bulk) and STS-3/STS-1 bits
                Assert.Equal(Of Integer)(2, CInt(indices.GetValue(0, 1)))

                slotCol.UnassignSlot(2, True)
                Assert.False(slotCol.StsUsed(5, 1))
                Assert.Equal(Global.VALREVEX.SlotTypes.UnassignedSts1, slotCol.Slot(2).SlotType)
                slotCol.Restore()
                Assert.Equal(Global.VALREVEX.SlotTypes.bulkSPE, slotCol.Slot(2).SlotType)
                slotCtrl.Undo(values, indices)
                Assert.Equal(Of Integer)(255, CInt(values.GetValue(0)))
            End Using
        End Sub

    End Class

End Namespace
