Namespace UnitScreens

    ''' <summary>
    ''' The STM4 unit screen (issue 13) in the client's unit window on its stand-in unit R1N2-STM4:
    ''' the rules its handlers carry (opening, showing and configuring: OpticSyncScreensTests).
    ''' </summary>
    <Xunit.Collection("Unit screens")>
    Public Class Stm4ScreenTests

        <Fact>
        Public Sub STM4_SyncType_OffersTheForcedSsmFromInternal_AndShowsTheSsmReceivedFromTheCbwClock()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-STM4")
                Dim syncType = Find(Of ComboBox)(screen, "SyncType")
                Dim ssmInternal As Object = Find(Of Control)(screen, "SsmInternal")
                Dim cbwRcv = Find(Of Control)(screen, "SsmCbwRcv")
                Pick(syncType, "Line")
                Assert.True(CBool(ssmInternal.valrevexDisableText))
                Assert.False(cbwRcv.Enabled)
                Assert.Equal("-", cbwRcv.Text)
                ' A CBW clock shows the SSM the unit receives from it (the stand-in's SsmRcv alert).
                Pick(syncType, "CBW C")
                Assert.False(CBool(ssmInternal.valrevexDisableText))
                Assert.True(cbwRcv.Enabled)
                Assert.Equal("PRC", cbwRcv.Text)
                Assert.Equal("CBW-C Rcv SSM", Find(Of Control)(screen, "lblSsmCbwRcv").Text)
            End Using
        End Sub

    End Class

End Namespace
