Namespace UnitScreens

    ''' <summary>
    ''' The STM1cbw unit screen (issue 13) in the client's unit window on the service stand-in (unit
    ''' R1N2-STM1CBW): the rules its handlers carry. (Opening, showing and configuring: a row of
    ''' OpticSyncScreensTests.UnitWindow_OpensTheScreen_ShowsAValue_AndConfiguresAChange.)
    ''' </summary>
    <Xunit.Collection("Unit screens")>
    Public Class Stm1cbwScreenTests

        <Fact>
        Public Sub STM1cbw_SyncType_OffersTheForcedSsmFromInternal_AndShowsTheSsmReceivedFromTheCbwClock()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-STM1CBW")
                Dim syncType = Find(Of ComboBox)(screen, "SyncType")
                Dim ssmInternal As Object = Find(Of ComboBox)(screen, "SsmInternal")
                Dim ssmCbwRcv = Find(Of Control)(screen, "SsmCbwRcv")

                Pick(syncType, "Line")
                Assert.True(CBool(ssmInternal.valrevexDisableText))
                Assert.False(ssmCbwRcv.Enabled)
                Assert.Equal("-", ssmCbwRcv.Text)

                Pick(syncType, "CBW B")
                Assert.False(CBool(ssmInternal.valrevexDisableText))
                Assert.True(ssmCbwRcv.Enabled)
                Assert.Equal("SSU-A", ssmCbwRcv.Text)
                Assert.Equal("CBW-B Rcv SSM", Find(Of Control)(screen, "lblSsmCbwRcv").Text)
                Assert.Equal("External CBW Clk B", Find(Of Control)(screen, "lblClk2kExtStatus").Text)
            End Using
        End Sub

    End Class

End Namespace
