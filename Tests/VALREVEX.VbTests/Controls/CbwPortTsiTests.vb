Imports VALREVEX.VALREVEX

Namespace Controls

    ''' <summary>
    ''' The OC-12 TSI grid (TsiOC12 with Port X and the CBW ports A-F) on the stand-in unit: a VT
    ''' or slot is assigned and unassigned, the change is reported, handed out by Configure and
    ''' given back by Undo.
    ''' </summary>
    Public Class CbwPortTsiTests

        Private Const Free As Integer = &H7F7F

        Private Shared Function Find(Of T As Control)(parent As Control, name As String) As T
            Return CType(parent.Controls.Find(name, True)(0), T)
        End Function

        Private Shared Function TsiUnit(grp As StandInGroup) As StandInUnit
            Dim unit As New StandInUnit()
            For i As Integer = 1 To 4
                unit.GroupList.Add(New StandInGroup())
            Next
            unit.GroupList.Add(grp)    ' group 5, as TsiOC12's designer binds Port X
            Return unit
        End Function

        <Fact>
        Public Sub VtGrid_AssignsAndUnassignsVt_ConfiguresAndUndoes()
            Dim grp As New StandInGroup()
            Dim vts = Enumerable.Repeat(CStr(Free), 28).ToArray()
            vts(1) = CStr(&H206)    ' VT 2 on STS-1 #3, VT 6
            grp.Points.Add(New StandInDatapoint("PortX", Nothing, vts))
            Dim unit = TsiUnit(grp)

            Using tsi As New TsiOC12()
                Dim portX = Find(Of Global.VALREVEX.valrevexVtPort)(tsi, "PortX")
                Dim ctrl As DatapointCustomControl = portX
                Dim changes As Integer = 0
                AddHandler ctrl.OnValueChanged, Sub() changes += 1
                ctrl.Init(unit, grp.Data())
                Assert.Equal("3,6", portX(2))
                Assert.Equal("-", portX(1))
                Assert.Equal(Global.VALREVEX.DropPortState.Available, portX.State)

                portX.AssignVt(0, False, 4, 9)          ' VT 1 to STS-1 #5, VT 10
                Assert.Equal("5,10", portX(1))
                Assert.Equal(Of Integer)(1, changes)
                Assert.True(ctrl.IsEdited)
                Assert.True(portX.StsUsed(4))

                portX.UnassignVt(1)                     ' VT 2 cleared
                Assert.Equal("-", portX(2))
                Assert.Equal(Of Integer)(2, ctrl.ConfigureCount(False))

                Dim values As Array = Nothing, indices As Array = Nothing
                ctrl.Configure(False, values, indices)
                Assert.Equal(Of Integer)(&H40A, CInt(values.GetValue(0)))
                Assert.Equal(Of Integer)(Free, CInt(values.GetValue(1)))
                Assert.Equal(Of Integer)(0, CInt(indices.GetValue(0, 1)))
                Assert.Equal(Of Integer)(1, CInt(indices.GetValue(1, 1)))
                Assert.False(ctrl.IsEdited)

                ctrl.ConfigureDone(ConfigureResult.Success)
                ctrl.Undo(values, indices)
                Assert.Equal(Of Integer)(Free, CInt(values.GetValue(0)))
                Assert.Equal(Of Integer)(&H206, CInt(values.GetValue(1)))
                Assert.Equal("3,6", portX(2))
                Assert.Equal("-", portX(1))
            End Using
        End Sub

        <Fact>
        Public Sub VtGrid_HairpinBetweenPorts_ShowsPortLetters()
            Using tsi As New TsiOC12()
                Dim portX = Find(Of Global.VALREVEX.valrevexVtPort)(tsi, "PortX")
                Dim portB = Find(Of CBWPort)(tsi, "PortB")
                Dim vtB = Find(Of Global.VALREVEX.valrevexVtPort)(portB, "PortVT")
                Assert.Equal(2, vtB.valrevexPortIndex)
                ' Both ends of a hairpin are written, as TsiOC12's hairpin menu does.
                vtB.AssignVt(4, True, portX.valrevexPortIndex, 7)
                portX.AssignVt(7, True, vtB.valrevexPortIndex, 4)
                Assert.Equal("X,8", vtB(5))         ' the partner's port letter and VT
                Assert.Equal("B,5", portX(8))
                Assert.True(portX.VT(7).Hairpinned)
                Assert.Equal(2, portX.VT(7).Port)
            End Using
        End Sub

        <Fact>
        Public Sub SlotGrid_AssignsAndUnassignsSlot_ConfiguresAndUndoes()
            Dim grp As New StandInGroup()
            Dim slots = Enumerable.Repeat("255", 12).ToArray()
            grp.Points.Add(New StandInDatapoint("SlotA", Nothing, slots))
            Dim unit As New StandInUnit()
            unit.GroupList.Add(grp)

            Using tsi As New TsiOC12()
                Dim portA = Find(Of CBWPort)(tsi, "PortA")
                Dim slotCol = Find(Of Global.VALREVEX.valrevexSlots)(portA, "PortSlot")
                slotCol.valrevexGrpIndex = 1
                Dim ctrl As DatapointCustomControl = slotCol
                Dim changes As Integer = 0
                AddHandler ctrl.OnValueChanged, Sub() changes += 1
                ctrl.Init(unit, grp.Data())
                slotCol.CbwMode = Global.VALREVEX.CbwModes.Cbw_Dig
                Assert.Equal(12, slotCol.NumberOfRows)
                Assert.Equal("-", slotCol(3))

                slotCol.AssignSlot(2, False, 0, 7)      ' slot 3 carries STS-1 #8
                Assert.Equal("STS-1 #8", slotCol(3))
                Assert.True(slotCol.StsUsed(7))
                Assert.Equal(Of Integer)(1, changes)

                Dim values As Array = Nothing, indices As Array = Nothing
                ctrl.Configure(False, values, indices)
                Assert.Equal(Of Integer)(7, CInt(values.GetValue(0)))
                Assert.Equal(Of Integer)(2, CInt(indices.GetValue(0, 1)))

                slotCol.UnassignSlot(2)
                Assert.Equal("-", slotCol(3))
                Assert.False(slotCol.StsUsed(7))

                slotCol.Restore()                       ' back to the configured state
                Assert.Equal("STS-1 #8", slotCol(3))
                ctrl.Undo(values, indices)
                Assert.Equal(Of Integer)(255, CInt(values.GetValue(0)))
                Assert.Equal("-", slotCol(3))
            End Using
        End Sub

    End Class

End Namespace
