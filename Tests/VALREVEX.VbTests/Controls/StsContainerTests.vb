Imports VALREVEX.VALREVEX

Namespace Controls

    ''' <summary>StsContainer's STS-3 SPE type selectors update its STS-1 rows as StsBckpContainer does.</summary>
    Public Class StsContainerTests

        Private Shared ReadOnly SlotNames As String() = {"1_Sts1_1", "1_Sts1_2", "1_Sts1_3", "2_Sts1_1", "2_Sts1_2", "2_Sts1_3", "3_Sts1_1", "3_Sts1_2", "3_Sts1_3", "4_Sts1_1", "4_Sts1_2", "4_Sts1_3"}

        Private Shared Function Find(parent As Control, name As String) As Control
            Return parent.Controls.Find(name, True)(0)
        End Function

        ''' <summary>Links the four STS-3 type selectors to one "Sts3Type" datapoint of the stand-in unit.</summary>
        Private Shared Sub LinkTypeSelectors(container As UserControl)
            Dim unit As New StandInUnit()
            Dim grp As New StandInGroup()
            grp.Points.Add(New StandInDatapoint("Sts3Type", {"-", "STS-1", "STS-3c", "STS-12c"}, "STS-1", "STS-1", "STS-1", "STS-1"))
            unit.GroupList.Add(grp)
            For i As Integer = 1 To 4
                Dim cb = CType(Find(container, "Sts3Type" & i), valrevexComboBox)
                cb.valrevexDpName = "Sts3Type" : cb.valrevexGrpIndex = 1 : cb.valrevexDpArrayIndex = i - 1
                CType(cb, valrevexCustomControl).Init(unit, grp.Data())
            Next
        End Sub

        ''' <summary>Per STS-1 slot: row label enabled, type box visible, type label visible.</summary>
        Private Shared Function SlotState(container As UserControl) As String()
            Return SlotNames.Select(Function(n)
                                        Dim g = n.Substring(0, 1), c = n.Substring(n.Length - 1)
                                        Return Find(container, "lblSts3_" & n).Enabled & "/" &
                                               Find(container, "Sts3_" & g & "_Sts_1Type" & c).Visible & "/" &
                                               Find(container, "Sts3_" & g & "_Sts_1Type" & c & "lbl").Visible
                                    End Function).ToArray()
        End Function

        <Fact>
        Public Sub SpeTypeChange_UpdatesSts1RowsAsStsBckpContainer()
            Using form As New Form()
                Dim sts As New StsContainer()
                Dim bckp As New StsBckpContainer()
                form.Controls.Add(sts) : form.Controls.Add(bckp)
                form.Show()
                LinkTypeSelectors(sts) : LinkTypeSelectors(bckp)

                Find(sts, "Sts3Type1").Text = "STS-3c" : Find(bckp, "Sts3Type1").Text = "STS-3c"
                Dim collapsed = SlotState(sts)
                Assert.Equal(SlotState(bckp), collapsed)
                ' STS-3 #1 is one STS-3c: its three STS-1 rows are disabled and slot 1 shows the label.
                Assert.Equal({"False/False/True", "False/True/False", "False/True/False"}, collapsed.Take(3).ToArray())
                Assert.Equal("True", collapsed(3).Split("/"c)(0))

                Find(sts, "Sts3Type1").Text = "STS-12c" : Find(bckp, "Sts3Type1").Text = "STS-12c"
                Assert.Equal(SlotState(bckp), SlotState(sts))
                Assert.All(SlotState(sts), Sub(s) Assert.StartsWith("False/", s))

                Find(sts, "Sts3Type1").Text = "STS-1" : Find(bckp, "Sts3Type1").Text = "STS-1"
                Assert.Equal(SlotState(bckp), SlotState(sts))
                Assert.Equal("True/True/False", SlotState(sts)(0))
            End Using
        End Sub

    End Class

End Namespace
